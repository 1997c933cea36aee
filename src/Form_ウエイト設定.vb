''' <summary>
''' Loads the saved wait setting into a 0–255 number box and writes the box's value back to settings
''' when the form closes.
''' </summary>
Public Class ウエイト設定
    Private Sub ウエイト設定_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        NumericUpDown1.Minimum = 0
        NumericUpDown1.Maximum = 255
        NumericUpDown1.Value = My.Settings.ウエイト
    End Sub

    Private Sub ウエイト設定_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        My.Settings.ウエイト = NumericUpDown1.Value
    End Sub

End Class
