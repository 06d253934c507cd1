' Writes the two checkbox states to Setup.ini in the user's local app data folder, then hides the
' form.
Imports System.IO

Public Class FrmSetup

    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        ' Save Setup 

        FileClose()

        ' This overwrites any existing Setup.ini, so the file only ever holds the latest saved
        ' settings.
        Dim Writer As New StreamWriter(Application.LocalUserAppDataPath & "\Setup.ini")

        ' Each Boolean is written as its own True or False line, so this write order sets the
        ' file's line layout.
        Writer.WriteLine(ChkNoWarning.Checked)
        Writer.WriteLine(ChkBlink.Checked)

        Writer.Close()

        Visible = False

    End Sub


End Class
