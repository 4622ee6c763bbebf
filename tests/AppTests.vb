''' <summary>
''' Checks that edits made in the running window are persisted: the test saves four settings, runs
''' the application with an Idle handler that changes the matching controls and closes the form,
''' then reloads the settings and expects each one changed.
''' </summary>
Public Class AppTests
    <Global.Xunit.Fact()> _
    Public Sub SettingsChangedInTheWindowAreSavedAtShutdown()
        Dim Token As String = Global.My.Settings.APIToken
        Dim Scrobble As Boolean = Global.My.Settings.ScrobbleAtStartup
        Dim Output As Boolean = Global.My.Settings.RequestOutPut
        Dim Position As Global.System.Drawing.Point = Global.My.Settings.WindowPosition
        AddHandler Global.System.Windows.Forms.Application.Idle, AddressOf ChangeAndClose
        ' Blocks until the form closes, and ChangeAndClose runs at the first idle moment.
        Global.My.Application.Run(New String() {})
        ' Reload reads the stored values back, so the assertions check what was persisted.
        Global.My.Settings.Reload()
        Global.Xunit.Assert.Equal(Token & "x", Global.My.Settings.APIToken)
        Global.Xunit.Assert.Equal(Not Scrobble, Global.My.Settings.ScrobbleAtStartup)
        Global.Xunit.Assert.Equal(Not Output, Global.My.Settings.RequestOutPut)
        ' A start of (100, 50) must be saved as (110, 70).
        Global.Xunit.Assert.Equal(Position + New Global.System.Drawing.Size(10, 20), Global.My.Settings.WindowPosition)
    End Sub

    Private Sub ChangeAndClose(ByVal sender As Global.System.Object, ByVal e As Global.System.EventArgs)
        ' Unhooking first means later Idle events do not edit and close again.
        RemoveHandler Global.System.Windows.Forms.Application.Idle, AddressOf ChangeAndClose
        Dim Form As Global.Form1 = Global.System.Windows.Forms.Application.OpenForms("Form1")
        Form.TextBox1.Text &= "x"
        Form.CheckBox1.Checked = Not Form.CheckBox1.Checked
        Form.CheckBox2.Checked = Not Form.CheckBox2.Checked
        Form.Location += New Global.System.Drawing.Size(10, 20)
        Form.Close()
    End Sub
End Class
