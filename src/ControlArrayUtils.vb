''' <summary>
''' Gathers a form's labels named banner &amp; index (CWordOne0, CWordOne1, ...) into one array, element n being
''' the label whose name ends in n.
''' </summary>
Friend Class ControlArrayUtils
	Public Shared Function getControlArray(ByVal frm As System.Windows.Forms.Form, ByVal banner As String) As System.Windows.Forms.Label()
		Dim found As New System.Collections.Generic.SortedList(Of Integer, System.Windows.Forms.Label)
		Dim index As Integer
		For Each ctl As System.Windows.Forms.Control In frm.Controls
			If TypeOf ctl Is System.Windows.Forms.Label AndAlso ctl.Name.StartsWith(banner) AndAlso Integer.TryParse(ctl.Name.Substring(banner.Length), index) Then
				found.Add(index, CType(ctl, System.Windows.Forms.Label))
			End If
		Next
		Dim result(found.Count - 1) As System.Windows.Forms.Label
		found.Values.CopyTo(result, 0)
		Return result
	End Function
End Class
