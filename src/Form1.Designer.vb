<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub InitializeComponent()
        Me.Label1 = New Label With {.Text = "idiom", .Location = New Point(12, 15), .AutoSize = True}
        Me.Label2 = New Label With {.Text = "ruta", .Location = New Point(12, 45), .AutoSize = True}
        Me.Label3 = New Label With {.Text = "modo", .Location = New Point(12, 75), .AutoSize = True}
        Me.TextBox1 = New TextBox With {.Location = New Point(80, 12), .Width = 180}
        Me.TextBox2 = New TextBox With {.Location = New Point(80, 42), .Width = 180}
        Me.TextBox3 = New TextBox With {.Location = New Point(80, 72), .Width = 180}
        Me.TextBox1.DataBindings.Add(New Binding("Text", My.MySettings.Default, "idiom", True, DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox2.DataBindings.Add(New Binding("Text", My.MySettings.Default, "ruta", True, DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox3.DataBindings.Add(New Binding("Text", My.MySettings.Default, "modo", True, DataSourceUpdateMode.OnPropertyChanged))
        Me.Controls.AddRange(New Control() {Me.Label1, Me.TextBox1, Me.Label2, Me.TextBox2, Me.Label3, Me.TextBox3})
        Me.ClientSize = New Size(280, 110)
        Me.Text = "Form1"
    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents TextBox2 As TextBox
    Friend WithEvents TextBox3 As TextBox
End Class
