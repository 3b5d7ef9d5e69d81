''' <summary>
''' Shows the generated textdraw code in RichTextBox1 and lets the user step back to earlier forms.
''' Going back means the code text is turned back into its template, by finding the values held on
''' Form2, Other_Tweaks and Position_Selector and replacing them with placeholders. The order of
''' those replacements matters, because the later patterns match text that the earlier ones have
''' already rewritten. Both back handlers hide this form rather than closing it.
''' </summary>
Public Class Final_Code
    Private Sub RichTextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

      
    End Sub
    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Final_Code_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


    End Sub

    Private Sub BindingSource1_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub RichTextBox1_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RichTextBox1.TextChanged

    End Sub

    ''' <summary>
    ''' Turns the generated code back into its template, then returns to the first step: first the
    ''' box lines into //box markers while they still hold the entered values, then each entered
    ''' value, matched with the text around it in its own line, into its placeholder name.
    ''' </summary>
    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        RichTextBox1.Text = RichTextBox1.Text.Replace("TextDrawUseBox(" + Form2.textdraw_name + ",1);", "//box1")
        RichTextBox1.Text = RichTextBox1.Text.Replace("TextDrawBoxColor(" + Form2.textdraw_name + ", " + Other_Tweaks.box_color + ");", "//box2")
        RichTextBox1.Text = RichTextBox1.Text.Replace("TextDrawTextSize(" + Form2.textdraw_name + ", " + CStr(Other_Tweaks.box_x) + ", " + CStr(Other_Tweaks.box_y) + ");", "//box3")
        ' The quoted string must go before the name. With the name "td" and the string "td here",
        ' renaming first would give "textdraw_name here", and this pattern would then miss it.
        RichTextBox1.Text = RichTextBox1.Text.Replace("""" + Form2.textdraw_string + """", """textdraw_string""")
        RichTextBox1.Text = RichTextBox1.Text.Replace(Form2.textdraw_name, "textdraw_name")
        ' Two steps with context anchor each number to its own argument. With 320 and 240,
        ' "TextDrawCreate(320, 240," becomes "TextDrawCreate(x_axis, 240," and then
        ' "TextDrawCreate(x_axis, y_axis,".
        RichTextBox1.Text = RichTextBox1.Text.Replace("TextDrawCreate(" + CStr(Position_Selector.x_axis) + ",", "TextDrawCreate(x_axis,")
        RichTextBox1.Text = RichTextBox1.Text.Replace("x_axis, " + CStr(Position_Selector.y_axis) + ",", "x_axis, y_axis,")

        RichTextBox1.Text = RichTextBox1.Text.Replace(Form2.font_color, "font_color")


        RichTextBox1.Text = RichTextBox1.Text.Replace("TextDrawFont(textdraw_name, " + CStr(Other_Tweaks.textdraw_font) + ");", "TextDrawFont(textdraw_name, textdraw_font);")

        RichTextBox1.Text = RichTextBox1.Text.Replace("TextDrawLetterSize(textdraw_name, " + CStr(Form2.size_X) + ",", "TextDrawLetterSize(textdraw_name, size_X,")
        RichTextBox1.Text = RichTextBox1.Text.Replace("size_X, " + CStr(Form2.size_Y) + ");", "size_X, size_Y);")
        RichTextBox1.Text = RichTextBox1.Text.Replace("TextDrawSetProportional(textdraw_name, " + CStr(Form2.proportional) + ");", "TextDrawSetProportional(textdraw_name, proportional);")
        RichTextBox1.Text = RichTextBox1.Text.Replace("TextDrawSetOutline(textdraw_name, " + CStr(Other_Tweaks.outline) + ");", "TextDrawSetOutline(textdraw_name, outline);")
        RichTextBox1.Text = RichTextBox1.Text.Replace("TextDrawSetShadow(textdraw_name, " + CStr(Other_Tweaks.shadow) + ");", "TextDrawSetShadow(textdraw_name, shadow);")

        ' Clears Form2's inputs and resets PictureBox3 to the form's own back colour, so the first
        ' step reopens empty.
        Form2.TextBox3.Text = ""
        Form2.TextBox1.Text = ""
        Form2.Label6.Text = ""
        Form2.TextBox2.Text = ""
        Form2.PictureBox3.BackColor = Form2.BackColor
        Form2.TextBox6.Text = ""

        Form2.Show()
        Me.Hide()


    End Sub

    ''' <summary>
    ''' Only the three box lines return to markers here; every other entered value stays in the text
    ''' as it is.
    ''' </summary>
    Private Sub PictureBox6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox6.Click
        RichTextBox1.Text = RichTextBox1.Text.Replace("TextDrawUseBox(" + Form2.textdraw_name + ",1);", "//box1")
        RichTextBox1.Text = RichTextBox1.Text.Replace("TextDrawBoxColor(" + Form2.textdraw_name + ", " + Other_Tweaks.box_color + ");", "//box2")
        RichTextBox1.Text = RichTextBox1.Text.Replace("TextDrawTextSize(" + Form2.textdraw_name + ", " + CStr(Other_Tweaks.box_x) + ", " + CStr(Other_Tweaks.box_y) + ");", "//box3")

        Other_Tweaks.Show()
        Me.Hide()

    End Sub


    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click

    End Sub
End Class
