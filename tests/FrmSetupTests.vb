Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports Microsoft.VisualBasic.ApplicationServices
Imports NUnit.Framework

Public Class FrmSetupTests

    ' Builds the startup form as My.Application does when the program starts.
    Private Shared Function StartForm() As Form
        Dim app As New Global.YourWanIP.My.MyApplication()
        Dim hidden As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance
        ' Invoking the non-public OnCreateMainForm assigns the startup form without running the
        ' application.
        app.GetType().GetMethod("OnCreateMainForm", hidden).Invoke(app, Nothing)
        ' MainForm is non-public and declared on the base WindowsFormsApplicationBase, so it is
        ' read from that type.
        Return CType(GetType(WindowsFormsApplicationBase).GetProperty("MainForm", hidden).GetValue(app, Nothing), Form)
    End Function

    <Test>
    Public Sub StartOpensSetup()
        Assert.That(StartForm(), [Is].InstanceOf(Of Global.YourWanIP.FrmSetup))
    End Sub

    <Test>
    Public Sub SaveReplacesSetupIniWithTheTickedChoicesAndHides()
        Dim setup As Global.YourWanIP.FrmSetup = CType(StartForm(), Global.YourWanIP.FrmSetup)
        Dim ini As String = Path.Combine(Application.LocalUserAppDataPath, "Setup.ini")

        setup.Show()
        setup.ChkNoWarning.Checked = True
        setup.ChkBlink.Checked = True
        ' The first line records ChkNoWarning and the second ChkBlink, as the next save confirms.
        setup.BtnSave.PerformClick()
        Assert.That(File.ReadAllLines(ini), [Is].EqualTo({"True", "True"}))

        ' Save hides the form, so it is shown again; ChkBlink stays ticked from the first round.
        setup.Show()
        setup.ChkNoWarning.Checked = False
        setup.BtnSave.PerformClick()
        ' Exactly two lines show the file is rewritten, not appended to.
        Assert.That(File.ReadAllLines(ini), [Is].EqualTo({"False", "True"}))
        Assert.That(setup.Visible, [Is].False)
    End Sub

End Class
