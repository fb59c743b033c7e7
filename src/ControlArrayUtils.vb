''' <summary>
''' Gathers a form's labels named arrayName &amp; index (CWordOne0, CWordOne1, ...) into one array, element n being
''' the label whose name ends in n.
''' </summary>
Friend Class ControlArrayUtils
	Public Shared Function getControlArray(ByVal frm As System.Windows.Forms.Form, ByVal arrayName As String) As System.Windows.Forms.Label()
		Dim found As New System.Collections.Generic.SortedList(Of Integer, System.Windows.Forms.Label)
		Dim index As Integer
		For Each ctl As System.Windows.Forms.Control In frm.Controls
			If TypeOf ctl Is System.Windows.Forms.Label AndAlso ctl.Name.StartsWith(arrayName) AndAlso Integer.TryParse(ctl.Name.Substring(arrayName.Length), index) Then
				found.Add(index, CType(ctl, System.Windows.Forms.Label))
			End If
		Next
		Dim result(found.Count - 1) As System.Windows.Forms.Label
		found.Values.CopyTo(result, 0)
		Return result
	End Function
End Class
