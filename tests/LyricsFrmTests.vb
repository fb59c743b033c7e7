Imports System.Reflection
Imports System.Windows.Forms
Imports Microsoft.VisualBasic.ApplicationServices
Imports Xunit

Public Class LyricsFrmTests
	' Opens the main form as the program does: My.Application names it in OnCreateMainForm, and Show runs its Load.
	Private Shared Function OpenAsTheProgramDoes() As Global.pyBSHmFREE.LyricsFrm
		Dim app As New Global.pyBSHmFREE.My.MyApplication()
		' OnCreateMainForm is protected, so it is reached by reflection; it must run before
		' MainForm is read below, because it is what assigns that form.
		GetType(WindowsFormsApplicationBase).GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(app, Nothing)
		Dim frm As Global.pyBSHmFREE.LyricsFrm = GetType(WindowsFormsApplicationBase).GetProperty("MainForm", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(app)
		frm.Show()
		Return frm
	End Function

	<Fact>
	Public Sub OpensWithFourRowsOfTwelveCellsEachInIndexOrder()
		Dim frm = OpenAsTheProgramDoes()
		Try
			Dim rows As New Dictionary(Of String, Label()) From {
				{"CWordOne", frm.CWordOne}, {"CWordTwo", frm.CWordTwo}, {"CWordThree", frm.CWordThree}, {"CWordFour", frm.CWordFour}}
			For Each row In rows
				Assert.Equal(12, row.Value.Length)
				For n = 0 To 11
					' For CWordOne, element 3 must be the label named CWordOne3, so any gap or
					' misordering in the name suffixes fails here.
					Assert.Equal(row.Key & n, row.Value(n).Name)
				Next
			Next
		Finally
			' Closing in Finally releases the shown form even when an assertion throws.
			frm.Close()
		End Try
	End Sub

	<Fact>
	Public Sub ClickOnTheUpgradeImageReturns()
		Dim frm = OpenAsTheProgramDoes()
		Try
			' OnClick is protected, so reflection raises Image1's Click handlers; the test has no
			' assertion and passes only if those handlers throw nothing.
			GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(frm.Image1, {EventArgs.Empty})
		Finally
			frm.Close()
		End Try
	End Sub
End Class
