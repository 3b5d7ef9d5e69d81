' The three steps and the final code, driven through the program's own default form instances.
Public Class StepsTests

    ''' <summary>
    ''' Gives the My.Forms default instances, the same objects the forms reach by class name (as in
    ''' Form2.size_X), so the tests observe what the program stores.
    ''' </summary>
    Private Shared ReadOnly Property Forms As DorreFen.My.MyProject.MyForms
        Get
            Return DorreFen.My.MyProject.Forms
        End Get
    End Property

    ' Raises a control's Click (or another On... event) so that the form's own Handles wiring runs.
    Private Shared Sub Raise(control As Control, Optional onEvent As String = "OnClick", Optional args As EventArgs = Nothing)
        ' OnClick and similar methods are protected, hence the NonPublic lookup; invoking one
        ' raises the event, and Nothing args become EventArgs.Empty.
        control.GetType().GetMethod(onEvent, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {If(args, EventArgs.Empty)})
    End Sub

    ' Runs the action, accepts a file dialog's given name and answers the message box that the action
    ' shows; says whether one was shown.
    Private Shared Function ShowsMessage(action As Action) As Boolean
        Dim seen = False
        ' A Windows Forms timer still ticks while a modal box runs its own message loop, which is
        ' how the handler reaches that box; Using stops the timer once the action returns.
        Using timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick, Sub()
                                       For Each f As Form In Application.OpenForms
                                           ' A modal DialogForm is accepted without counting as a
                                           ' message, while any other modal form counts and is
                                           ' closed; Exit For handles one form per tick.
                                           If f.Modal AndAlso f.GetType().Name = "DialogForm" Then f.AcceptButton.PerformClick() : Exit For
                                           If f.Modal Then seen = True : f.Close() : Exit For
                                       Next
                                   End Sub
            timer.Start()
            action()
        End Using
        Return seen
    End Function

    Private Shared Sub FillStepOne(name As String, text As String, sizeX As String, sizeY As String, proportional As Boolean, color As String)
        Forms.Form2.Show()
        Forms.Form2.TextBox1.Text = name
        Forms.Form2.TextBox2.Text = text
        Forms.Form2.TextBox3.Text = sizeX
        Forms.Form2.TextBox6.Text = sizeY
        Forms.Form2.CheckBox1.Checked = proportional
        Forms.Form2.Label6.Text = color
        ' Label6 is set directly, so no colour dialog opens; Button2 then checks the inputs and
        ' moves to step two.
        Raise(Forms.Form2.Button2)
    End Sub

    Private Shared Sub TypePosition(x As String, y As String)
        Forms.Position_Selector.boxx.Text = x
        Forms.Position_Selector.boxy.Text = y
        ' PictureBox5 is step two's forward control; the tests expect it to take x_axis and y_axis
        ' from the two boxes.
        Raise(Forms.Position_Selector.PictureBox5)
    End Sub

    Private Shared Function Generate(font As Integer, outline As Integer, shadow As Integer, useBox As Boolean) As String
        Dim tweaks = Forms.Other_Tweaks
        tweaks.NumericUpDown1.Value = font
        tweaks.NumericUpDown2.Value = outline
        tweaks.NumericUpDown3.Value = shadow
        tweaks.CheckBox1.Checked = useBox
        ' These fixed box values are what the Box constant expects: colour 0x0000FFFF, and CStr of
        ' 200 and 20.
        tweaks.Label5.Text = "0x0000FFFF"
        tweaks.NumericUpDown4.Value = 200
        tweaks.NumericUpDown5.Value = 20
        Raise(tweaks.Button3)
        Return Forms.Final_Code.RichTextBox1.Text
    End Function

    Private Shared Function Code(name As String, values As String, boxLines As String) As String
        ' Fields come in the order given in the comment above Welcome; for Welcome the third line
        ' becomes Welcome = TextDrawCreate(320, 30, "Hello world");, and the empty string yields
        ' the blank line after the declaration.
        Dim v = values.Split("|"c)
        Return String.Join(vbLf, {
            "new Text:" & name & ";", "",
            name & " = TextDrawCreate(" & v(0) & ", " & v(1) & ", """ & v(2) & """);",
            "TextDrawFont(" & name & ", " & v(3) & ");",
            "TextDrawLetterSize(" & name & ", " & v(4) & ", " & v(5) & ");",
            "TextDrawColor(" & name & ", " & v(6) & ");",
            "TextDrawSetOutline(" & name & ", " & v(7) & ");",
            "TextDrawSetShadow(" & name & ", " & v(8) & ");",
            "TextDrawSetProportional(" & name & ", " & v(9) & ");",
            boxLines})
    End Function

    ' Steps one and two for a first textdraw, then Generate with the box on.
    Private Shared Function GenerateWelcome() As String
        FillStepOne("Welcome", "Hello world", "0.5", "1.2", False, "0xFF0000FF")
        TypePosition("320", "30")
        Return Generate(2, 0, 0, True)
    End Function

    ' x|y|text|font|size X|size Y|color|outline|shadow|proportional, as GenerateWelcome gives them.
    Private Const Welcome As String = "320|30|Hello world|2|0.5|1.2|0xFF0000FF|0|0|0"
    ''' <summary>
    ''' Mirrors the three lines that Other_Tweaks.Button3 writes for the box, with the name Welcome.
    ''' </summary>
    Private Const Box As String = "TextDrawUseBox(Welcome,1);" & vbLf & "TextDrawBoxColor(Welcome, 0x0000FFFF);" & vbLf & "TextDrawTextSize(Welcome, 200, 20);"
    ''' <summary>
    ''' What the template keeps when the box is off.
    ''' </summary>
    Private Const Markers As String = "//box1" & vbLf & "//box2" & vbLf & "//box3"

    <Fact>
    Public Sub StepOneNeedsEveryFieldThenMovesOnWithItsValues()
        ' An empty text, a size that does not parse and a missing colour each stop step one with a
        ' message.
        Assert.True(ShowsMessage(Sub() FillStepOne("Welcome", "", "0.5", "1.2", True, "0xFF0000FF")))
        Assert.True(ShowsMessage(Sub() FillStepOne("Welcome", "Hi", "big", "1.2", True, "0xFF0000FF")))
        Assert.True(ShowsMessage(Sub() FillStepOne("Welcome", "Hi", "0.5", "1.2", True, "")))
        Assert.True(Forms.Form2.Visible)
        Assert.False(Forms.Position_Selector.Visible)

        ' A checked proportional box is stored as 1, and CStr(0.5F) reads back as 0.5.
        FillStepOne("Welcome", "Hello world", "0.5", "1.2", True, "0xFF0000FF")
        Assert.Equal({"Welcome", "Hello world", "0.5", "1.2", "1", "0xFF0000FF"},
                     {Forms.Form2.textdraw_name, Forms.Form2.textdraw_string, CStr(Forms.Form2.size_X),
                      CStr(Forms.Form2.size_Y), CStr(Forms.Form2.proportional), Forms.Form2.font_color})
        Assert.True(Forms.Position_Selector.Visible)
        Assert.False(Forms.Form2.Visible)
    End Sub

    <Fact>
    Public Sub PositionComesFromAClickOrIsTypedAndMustBeWholeNumbers()
        FillStepOne("Welcome", "Hello world", "0.5", "1.2", True, "0xFF0000FF")
        Dim picture = Forms.Position_Selector.PictureBox1
        ' The cursor and the event both sit at (212, 96), so the expected coordinates hold
        ' whichever one the click handler reads.
        Cursor.Position = picture.PointToScreen(New Point(212, 96))
        Raise(picture, "OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, 212, 96, 0))
        Assert.Equal({212, 96}, {Forms.Position_Selector.x_axis, Forms.Position_Selector.y_axis})
        ' Compared after Trim, so surrounding spaces do not affect the result.
        Assert.Equal({"212", "96"}, {Forms.Position_Selector.boxx.Text.Trim(), Forms.Position_Selector.boxy.Text.Trim()})

        Assert.True(ShowsMessage(Sub() TypePosition("", "30")))
        ' 10.5 parses as a number but not as a whole one, so it must be refused too.
        Assert.True(ShowsMessage(Sub() TypePosition("10.5", "30")))
        Assert.True(Forms.Position_Selector.Visible)

        TypePosition("320", "30")
        Assert.Equal({320, 30}, {Forms.Position_Selector.x_axis, Forms.Position_Selector.y_axis})
        Assert.True(Forms.Other_Tweaks.Visible)
        Assert.False(Forms.Position_Selector.Visible)
    End Sub

    <Fact>
    Public Sub BackGoesToTheStepBefore()
        FillStepOne("Welcome", "Hello world", "0.5", "1.2", False, "0xFF0000FF")
        TypePosition("320", "30")
        Raise(Forms.Other_Tweaks.Button2)
        Assert.True(Forms.Position_Selector.Visible)
        Assert.False(Forms.Other_Tweaks.Visible)
        ' PictureBox6 is the back control on the position step.
        Raise(Forms.Position_Selector.PictureBox6)
        Assert.True(Forms.Form2.Visible)
        Assert.False(Forms.Position_Selector.Visible)
    End Sub

    <Fact>
    Public Sub ACustomImageMustBeAnImageAndResetPutsTheDefaultBack()
        Dim selector = Forms.Position_Selector
        selector.Show()
        ' A folder of its own: the file dialog, asked to open in a full folder such as /tmp, hangs.
        Dim folder = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())).FullName
        ' ShowsMessage accepts the file dialog with this preset name, so the bad file is chosen
        ' without typing.
        selector.OpenFileDialog1.FileName = IO.Path.Combine(folder, "not-an-image.png")
        IO.File.WriteAllText(selector.OpenFileDialog1.FileName, "not an image")
        Assert.True(ShowsMessage(Sub() Raise(selector.customimage)))
        ' The rejected file leaves the default 640 by 480 picture in place, and reset stays
        ' hidden.
        Assert.Equal(New Size(640, 480), selector.PictureBox1.Image.Size)
        Assert.False(selector.reset.Visible)

        selector.OpenFileDialog1.FileName = IO.Path.Combine(folder, "image.png")
        ' Call lets a method of a New expression stand as a statement.
        Call New Bitmap(10, 10).Save(selector.OpenFileDialog1.FileName, Imaging.ImageFormat.Png)
        Assert.False(ShowsMessage(Sub() Raise(selector.customimage)))
        Assert.Equal(New Size(10, 10), selector.PictureBox1.Image.Size)
        Assert.True(selector.reset.Visible)
        Raise(selector.reset)
        Assert.Equal(New Size(640, 480), selector.PictureBox1.Image.Size)
        Assert.False(selector.reset.Visible)
    End Sub

    <Fact>
    Public Sub GenerateFillsTheTemplateWithTheBox()
        Assert.Equal(Code("Welcome", Welcome, Box), GenerateWelcome())
        Assert.True(Forms.Final_Code.Visible)
        Assert.False(Forms.Other_Tweaks.Visible)
    End Sub

    <Fact>
    Public Sub BackTurnsTheBoxLinesIntoMarkersAndTheBoxNeedsAColorOrCanBeLeftOff()
        GenerateWelcome()
        ' Going back from the final code is expected to turn the box lines into markers again.
        Raise(Forms.Final_Code.PictureBox6)
        Assert.Equal(Code("Welcome", Welcome, Markers), Forms.Final_Code.RichTextBox1.Text)
        Assert.True(Forms.Other_Tweaks.Visible)
        Assert.False(Forms.Final_Code.Visible)

        ' The box is still checked from GenerateWelcome, so clearing Label5 makes Button3 refuse.
        Forms.Other_Tweaks.Label5.Text = ""
        Assert.True(ShowsMessage(Sub() Raise(Forms.Other_Tweaks.Button3)))
        Assert.True(Forms.Other_Tweaks.Visible)
        ' With the box off the colour no longer matters; font 3 changes the only |2| field of
        ' Welcome.
        Assert.Equal(Code("Welcome", Welcome.Replace("|2|", "|3|"), Markers), Generate(3, 0, 0, False))
    End Sub

    <Fact>
    Public Sub NewClearsStepOneAndASecondTextdrawGetsItsOwnCode()
        GenerateWelcome()
        Raise(Forms.Final_Code.PictureBox2)
        ' New is expected to put the raw template back, with each placeholder where its value
        ' would go.
        Assert.Equal(Code("textdraw_name", "x_axis|y_axis|textdraw_string|textdraw_font|size_X|size_Y|font_color|outline|shadow|proportional", Markers),
                     Forms.Final_Code.RichTextBox1.Text)
        Assert.True(Forms.Form2.Visible)
        Assert.Equal({"", "", "", "", ""}, {Forms.Form2.TextBox1.Text, Forms.Form2.TextBox2.Text, Forms.Form2.TextBox3.Text,
                                            Forms.Form2.TextBox6.Text, Forms.Form2.Label6.Text})

        FillStepOne("Score", "Points", "0.3", "1", True, "0x00FF00FF")
        TypePosition("50", "400")
        ' Proportional True becomes 1 and CStr(1.0F) gives 1, so the size reads 0.3|1.
        Assert.Equal(Code("Score", "50|400|Points|1|0.3|1|0x00FF00FF|1|1|1", Markers), Generate(1, 1, 1, False))
    End Sub
End Class
