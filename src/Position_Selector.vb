''' <summary>
''' Lets the user choose a point on an image and keeps it in x_axis and y_axis. A click on the
''' picture turns the cursor position into picture-relative coordinates, which are pulled out of the
''' point's text into boxx and boxy. The continue button parses those boxes again, so typed values
''' count too, then opens Other_Tweaks. A chosen image can replace the picture, and reset brings
''' back the default.
''' </summary>
Public Class Position_Selector
    Public x_axis As Integer
    Public y_axis As Integer
    ' Particular Function starts here
    ' ###################################################################################################
    Private Sub PictureBox1_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox1.Click

    End Sub

    Private Sub PictureBox1_MouseClick(sender As Object, e As MouseEventArgs) Handles PictureBox1.MouseClick
        ' Cursor.Position is in screen coordinates, so it is converted to be relative to the
        ' picture's top-left corner.
        Dim p As Point = PictureBox1.PointToClient(Cursor.Position)
        'Coord Box is just used as a buffer
        Coordbox.Text = p.ToString
        'The below deals with removing and extra chars added by the p. function
        boxx.Text = Microsoft.VisualBasic.Left(Coordbox.Text, 6)
        boxx.Text = Microsoft.VisualBasic.Right(boxx.Text, 3)
        boxx.Text = boxx.Text.Replace(",Y", " ")
        boxx.Text = boxx.Text.Replace(",", " ")
        ' For {X=45,Y=7}, Right 4 gives Y=7} and the replacements leave " 7 ".
        boxy.Text = Microsoft.VisualBasic.Right(Coordbox.Text, 4)
        boxy.Text = boxy.Text.Replace("Y=", " ")
        boxy.Text = boxy.Text.Replace("=", " ")
        boxy.Text = boxy.Text.Replace("}", " ")

        x_axis = boxx.Text
        y_axis = boxy.Text

    End Sub

    Private Sub Position_Selector_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Coordbox only holds text, and reset stays hidden until a custom image is loaded.
        Coordbox.Hide()
        reset.Hide()

    End Sub

    Private Sub Label6_Click(sender As System.Object, e As System.EventArgs)
    End Sub

    Private Sub PictureBox5_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox5.Click
        ' TryParse accepts the padding left by a click, and on failure it sets the value to 0.
        If Not Integer.TryParse(boxx.Text, x_axis) Or Not Integer.TryParse(boxy.Text, y_axis) Then
            MessageBox.Show("Click on the image, or write the position as whole numbers.")
            Exit Sub
        End If
        Other_Tweaks.Show()
        Me.Hide()
    End Sub

    Private Sub Coordbox_TextChanged(sender As System.Object, e As System.EventArgs) Handles Coordbox.TextChanged

    End Sub

    Private Sub PictureBox6_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox6.Click
        Form2.Show()
        Me.Hide()
    End Sub

    Private Sub customimage_Click(sender As System.Object, e As System.EventArgs) Handles customimage.Click
        Dim filePath As String = String.Empty

        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            filePath = OpenFileDialog1.FileName
            ' The old image is disposed only after the new file loads, so a failed load keeps it
            ' on screen.
            Dim previous As Image = PictureBox1.Image
            Try
                PictureBox1.Image = Image.FromFile(filePath)
            Catch ex As OutOfMemoryException
                MessageBox.Show("This file is not an image that can be opened.")
                Exit Sub
            End Try
            previous.Dispose()
            reset.Show()
        End If
    End Sub

    Private Sub reset_Click(sender As System.Object, e As System.EventArgs) Handles reset.Click
        PictureBox1.Image.Dispose()
        PictureBox1.Image = My.Resources.Default_Image
        reset.Hide()
    End Sub
    ' ###################################################################################################
End Class
