''' <summary>
''' Steps the user through four pages of typing guidance, each pairing one picture with one text
''' box. Load sizes and places the four text boxes, fills each with its instructions and shows page
''' 1. Next and Previous then move the shared currentBox counter forward or back, wrapping between 1
''' and 4. A Select Case then swaps the picture and makes exactly that page's text box visible. Only
''' one text box is shown at a time, so the boxes can overlap on screen without conflict.
''' </summary>
Public Class ShowFingersForm
    ''' <summary>
    ''' Page number being shown, 1 to 4. Both navigation handlers read and update it, and its
    ''' initial value of 1 matches the page that Load displays.
    ''' </summary>
    Public currentBox As Integer = 1
    Private Sub ShowFingersForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        PictureBox1.Image = My.Resources.HomeKeys3
        ' TextBox1 through TextBox3 share width and x position below the picture, and TextBox2 and
        ' TextBox3 occupy the same spot. TextBox4 sits in the upper right beside the picture,
        ' taller and narrower, for the numeric keypad page.
        TextBox1.Location = New Point(60, 416)
        TextBox1.Width = 640
        TextBox1.Height = 135
        TextBox2.Location = New Point(60, 518)
        TextBox2.Width = 640
        TextBox2.Height = 135
        TextBox3.Location = New Point(60, 518)
        TextBox3.Width = 640
        TextBox3.Height = 135
        TextBox4.Location = New Point(608, 10)
        TextBox4.Width = 250
        TextBox4.Height = 350
        ' Starting state for page 1. Load does not consult currentBox, so the display matches the
        ' counter only while it still holds its initial value.
        TextBox1.Visible = True
        TextBox2.Visible = False
        TextBox3.Visible = False
        TextBox4.Visible = False

        ' Each box's text is built by appending lines onto its own Text property, so the order of
        ' these statements is the order the lines appear.
        TextBox1.Text = "When beginning to type always place your fingers on the home keys." + NL
        TextBox1.Text = TextBox1.Text + "A S D F   J K L ;" + NL
        TextBox1.Text = TextBox1.Text + "The little finger of the left hand should be over the A key, the ring finger over the S Key" + NL
        TextBox1.Text = TextBox1.Text + "and so on.  The little finger of the right hand over the ; key." + NL
        TextBox1.Text = TextBox1.Text + "Use the right thumb for the Space Bar." + NL
        TextBox1.Text = TextBox1.Text + "Use the right little finger for the Enter Key." + NL

        TextBox2.Text = "When typing you should NOT look at the computer keyboard, instead," + NL
        TextBox2.Text = TextBox2.Text + "use the diagram on the screen to locate the keys." + NL + NL
        TextBox2.Text = TextBox2.Text + "New exercises introduce new practice keys in a logical manner to enable" + NL
        TextBox2.Text = TextBox2.Text + "you to develop the necessary finger skills before progressing to a new lesson." + NL

        TextBox3.Text = "This diagram shows all finger placements and you will learn to remember all these" + NL
        TextBox3.Text = TextBox3.Text + "finger placements as you progress through the course of exercises." + NL + NL
        TextBox3.Text = TextBox3.Text + "Remember!" + NL
        TextBox3.Text = TextBox3.Text + "Always begin a typing exercise by positioning your fingers over the home keys." + NL
        TextBox3.Text = TextBox3.Text + "A S D F   J K L ;"

        TextBox4.Text = "Use the first three fingers of the right hand on the keys 4, 5, 6." + NL
        TextBox4.Text = TextBox4.Text + "These are the Home Keys for the numeric keyboard." + NL + NL
        TextBox4.Text = TextBox4.Text + "Use the 4 finger for 1 and 7." + NL
        TextBox4.Text = TextBox4.Text + "Use the 5 finger for 2 and 8." + NL
        TextBox4.Text = TextBox4.Text + "Use the 6 finger for 3 and 9." + NL + NL
        TextBox4.Text = TextBox4.Text + "Use the thumb for the Space Bar and 0." + NL
        TextBox4.Text = TextBox4.Text + "Use the little finger for Enter, + and -." + NL
        TextBox4.Text = TextBox4.Text + "Use the 6 finger for the . (period)." + NL

    End Sub

    Private Sub CloseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseButton.Click
        Me.Close()
    End Sub

    Private Sub NextButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NextButton.Click
        ' Advance and wrap past the last page: from 4 the counter becomes 5, which resets to 1, so
        ' Next cycles 1, 2, 3, 4, 1.
        currentBox = currentBox + 1
        If currentBox = 5 Then
            currentBox = 1
        End If
        ' Each case sets the picture and all four visibilities explicitly, so the result does not
        ' depend on which page was shown before. Pages 2 and 3 use the same full keyboard image
        ' and differ only in their text.
        Select Case currentBox
            Case 1
                PictureBox1.Image = My.Resources.HomeKeys3
                TextBox1.Visible = True
                TextBox2.Visible = False
                TextBox3.Visible = False
                TextBox4.Visible = False
            Case 2
                PictureBox1.Image = My.Resources.AllKeys2
                TextBox1.Visible = False
                TextBox2.Visible = True
                TextBox3.Visible = False
                TextBox4.Visible = False
            Case 3
                PictureBox1.Image = My.Resources.AllKeys2
                TextBox1.Visible = False
                TextBox2.Visible = False
                TextBox3.Visible = True
                TextBox4.Visible = False
            Case 4
                ' Page 4 pairs the numeric keypad image with TextBox4. The order of the
                ' assignments within this case has no effect on what ends up displayed.
                TextBox4.Visible = True
                TextBox1.Visible = False
                TextBox2.Visible = False
                TextBox3.Visible = False
                PictureBox1.Image = My.Resources.Numeric01
        End Select
    End Sub

    Private Sub PreviousButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PreviousButton.Click
        ' Step back with wraparound: from 1 the counter drops to 0 and resets to 4, so Previous
        ' cycles 4, 3, 2, 1, 4.
        currentBox = currentBox - 1
        If currentBox = 0 Then
            currentBox = 4
        End If
        ' Same mapping from page number to picture and visible box as in NextButton_Click. A
        ' change to any page's content has to be made in both handlers to keep them in step.
        Select Case currentBox
            Case 1
                PictureBox1.Image = My.Resources.HomeKeys3
                TextBox1.Visible = True
                TextBox2.Visible = False
                TextBox3.Visible = False
                TextBox4.Visible = False
            Case 2
                PictureBox1.Image = My.Resources.AllKeys2
                TextBox1.Visible = False
                TextBox2.Visible = True
                TextBox3.Visible = False
                TextBox4.Visible = False
            Case 3
                PictureBox1.Image = My.Resources.AllKeys2
                TextBox1.Visible = False
                TextBox2.Visible = False
                TextBox3.Visible = True
                TextBox4.Visible = False
            Case 4
                TextBox4.Visible = True
                TextBox1.Visible = False
                TextBox2.Visible = False
                TextBox3.Visible = False
                PictureBox1.Image = My.Resources.Numeric01
        End Select
    End Sub

End Class
