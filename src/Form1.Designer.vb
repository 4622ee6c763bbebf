<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits Global.System.Windows.Forms.Form

    Private Sub InitializeComponent()
        Me.Label1 = New Global.System.Windows.Forms.Label()
        Me.TextBox1 = New Global.System.Windows.Forms.TextBox()
        Me.CheckBox1 = New Global.System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New Global.System.Windows.Forms.CheckBox()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New Global.System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "API token"
        '
        'TextBox1
        '
        Me.TextBox1.DataBindings.Add(New Global.System.Windows.Forms.Binding("Text", Global.My.MySettings.Default, "APIToken", True, Global.System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox1.Location = New Global.System.Drawing.Point(80, 12)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Global.System.Drawing.Size(200, 20)
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.DataBindings.Add(New Global.System.Windows.Forms.Binding("Checked", Global.My.MySettings.Default, "ScrobbleAtStartup", True, Global.System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox1.Location = New Global.System.Drawing.Point(12, 40)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Text = "Scrobble at startup"
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.DataBindings.Add(New Global.System.Windows.Forms.Binding("Checked", Global.My.MySettings.Default, "RequestOutPut", True, Global.System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox2.Location = New Global.System.Drawing.Point(12, 65)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Text = "Request output"
        '
        'Form1
        '
        Me.ClientSize = New Global.System.Drawing.Size(292, 95)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.CheckBox2)
        Me.DataBindings.Add(New Global.System.Windows.Forms.Binding("Location", Global.My.MySettings.Default, "WindowPosition", True, Global.System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Name = "Form1"
        Me.StartPosition = Global.System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "App"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents Label1 As Global.System.Windows.Forms.Label
    Friend WithEvents TextBox1 As Global.System.Windows.Forms.TextBox
    Friend WithEvents CheckBox1 As Global.System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As Global.System.Windows.Forms.CheckBox
End Class
