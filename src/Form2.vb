''' <summary>
''' Collects step one of a textdraw (name, text, letter size, proportional flag, font colour) into
''' public fields that Other_Tweaks later reads through the default Form2 instance. PickColor is
''' shared so Other_Tweaks reuses it. Button2 checks the inputs, fills the fields, then shows
''' Position_Selector and hides rather than closes, which keeps the values.
''' </summary>
Public Class Form2
    Public textdraw_name As String
    Public textdraw_string As String
    Public size_X As Single
    Public size_Y As Single
    Public proportional As Integer
    Public font_color As String

    ''' <summary>
    ''' Lets a person pick a colour: the swatch shows it and the label its 0xRRGGBBFF code.
    ''' </summary>
    Friend Shared Sub PickColor(ByVal dialog As ColorDialog, ByVal swatch As PictureBox, ByVal code As Label)
        If dialog.ShowDialog() = DialogResult.OK Then
            swatch.BackColor = dialog.Color
            ' Alpha is always FF: R=255, G=128, B=0 gives 0xFF8000FF.
            code.Text = String.Format("0x{0:X2}{1:X2}{2:X2}FF", dialog.Color.R, dialog.Color.G, dialog.Color.B)
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        PickColor(ColorDialog1, PictureBox3, Label6)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Or evaluates every operand, so both TryParse calls write size_X and size_Y even when the
        ' check fails.
        If TextBox1.Text = "" Or TextBox2.Text = "" Or Label6.Text = "" Or Not Single.TryParse(TextBox3.Text, size_X) Or Not Single.TryParse(TextBox6.Text, size_Y) Then
            MessageBox.Show("Fill in the name and the text, the letter size as numbers, and pick a font color.")
            Exit Sub
        End If
        textdraw_name = TextBox1.Text
        textdraw_string = TextBox2.Text
        proportional = If(CheckBox1.Checked, 1, 0)
        font_color = Label6.Text

        Position_Selector.Show()
        Me.Hide()
    End Sub
End Class
