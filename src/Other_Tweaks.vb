''' <summary>
''' Collects step three (font, outline, shadow and an optional box) and generates the final code.
''' Button3 puts values from Form2, Position_Selector and this form into a template with plain
''' String.Replace calls. It writes the result into Final_Code's RichTextBox1, shows that form and
''' hides this one, while Button2 goes back to Position_Selector. Form2 and Position_Selector must
''' already hold their values, since only their fields are read.
''' </summary>
Public Class Other_Tweaks
    Public textdraw_font As Integer
    Public outline As Integer
    Public shadow As Integer
    Public box_color As String
    Public box_x As Single
    Public box_y As Single

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Form2.PickColor(ColorDialog1, PictureBox1, Label5)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Position_Selector.Show()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Fills the code template, read afresh from Final_Code's resources, with the values of all
    ''' three steps. The values that a person types go in last, so that they are not taken for
    ''' placeholders.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' A box colour is required only when the box is on; with the box off, an empty Label5 is
        ' allowed.
        If CheckBox1.Checked And Label5.Text = "" Then
            MessageBox.Show("Pick a box color, or leave the box off.")
            Exit Sub
        End If
        textdraw_font = NumericUpDown1.Value
        outline = NumericUpDown2.Value
        shadow = NumericUpDown3.Value
        box_color = Label5.Text
        box_x = NumericUpDown4.Value
        box_y = NumericUpDown5.Value

        ' Each Replace consumes its placeholder, so starting from the resource rather than the
        ' box's current text lets every run find all the placeholders again.
        Dim code As String = New System.ComponentModel.ComponentResourceManager(GetType(Final_Code)).GetString("RichTextBox1.Text")
        code = code.Replace("x_axis", CStr(Position_Selector.x_axis))
        code = code.Replace("y_axis", CStr(Position_Selector.y_axis))
        code = code.Replace("textdraw_font", CStr(textdraw_font))
        code = code.Replace("size_X", CStr(Form2.size_X))
        code = code.Replace("size_Y", CStr(Form2.size_Y))
        code = code.Replace("proportional", CStr(Form2.proportional))
        code = code.Replace("outline", CStr(outline))
        code = code.Replace("shadow", CStr(shadow))
        code = code.Replace("font_color", Form2.font_color)
        ' With the box off, the //box1 to //box3 markers stay in the output unchanged.
        If CheckBox1.Checked Then
            code = code.Replace("//box1", "TextDrawUseBox(" + Form2.textdraw_name + ",1);")
            code = code.Replace("//box2", "TextDrawBoxColor(" + Form2.textdraw_name + ", " + box_color + ");")
            code = code.Replace("//box3", "TextDrawTextSize(" + Form2.textdraw_name + ", " + CStr(box_x) + ", " + CStr(box_y) + ");")
        End If
        code = code.Replace("textdraw_string", Form2.textdraw_string)
        code = code.Replace("textdraw_name", Form2.textdraw_name)

        Final_Code.RichTextBox1.Text = code
        Final_Code.Show()
        Me.Hide()
    End Sub
End Class
