' Runs a chart viewer in which each button's Click handler shows one strategy image, sometimes
' together with the two wide images PictureBox100 and PictureBox101. Every Click handler follows
' the same three steps in the same order. It first hides every PictureBox that sits directly on
' the form. It then flips its own button between dark gray (64, 64, 64) and Green. Finally it
' shows its images only if the button has just turned Green. The buttons' BackColor values are the
' only state kept: no field records which chart is open, and no handler changes another button's
' color. PictureBox1 through PictureBox20 all share one location and size, so the hide-all step is
' what keeps a single chart visible after each click.
''' <summary>
''' The Handles clauses bind each Click to a WithEvents button field declared in the designer part
''' of this partial class, so renaming a button in the designer means changing the matching Handles
''' clause here as well.
''' </summary>
Public Class Form1
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Shows PictureBox1 alone when Button1 turns Green. The order of steps matters: hiding first
    ''' clears whatever chart an earlier click left visible, and the toggle must run before the
    ''' visibility test because that test reads the color the toggle has just written.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click


        ' Me.Controls lists only the form's direct children, which here include all 22
        ' PictureBoxes; a PictureBox placed inside one of the panels would be skipped. The
        ' collection's enumerator is non-generic, so ctrl is an Object, which is why there is a
        ' TypeOf test before the cast.
        For Each ctrl In Me.Controls
            If TypeOf ctrl Is PictureBox Then
                ' Hide only sets Visible to False and leaves the Image in place, so a later Show
                ' displays the same picture without reloading it.
                CType(ctrl, PictureBox).Hide()
            End If
        Next

        ' The button's own BackColor serves as its on/off flag. Trace: the designer starts each
        ' button at gray (64, 64, 64), so the first click finds gray and sets Green, and the
        ' second click finds Green and sets gray again. Any color that is not this exact unnamed
        ' gray goes to the Else branch and becomes gray; Color equality also compares whether a
        ' color is named, so a named color with the same RGB values would not match.
        If Button1.BackColor = Color.FromArgb(64, 64, 64) Then
            Button1.BackColor = Color.Green
        Else
            Button1.BackColor = Color.FromArgb(64, 64, 64)
        End If

        ' Green means show. When the button has just gone gray, this Hide only repeats what the
        ' loop already did, so a second click on the same button leaves every chart hidden.
        If Button1.BackColor = Color.FromArgb(64, 64, 64) Then
            PictureBox1.Hide()
        Else
            PictureBox1.Show()
        End If
    End Sub

    ''' <summary>
    ''' Shows PictureBox1, as Button1's handler does, and adds the wide boxes PictureBox100 and
    ''' PictureBox101 on top. Those two sit side by side above the chart area at 374 by 306 pixels.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click


        For Each ctrl In Me.Controls
            If TypeOf ctrl Is PictureBox Then
                CType(ctrl, PictureBox).Hide()
            End If
        Next

        ' Only this button's BackColor changes here. A different button left Green by an earlier
        ' click keeps its Green, so its next click turns it gray and shows nothing.
        If Button7.BackColor = Color.FromArgb(64, 64, 64) Then
            Button7.BackColor = Color.Green
        Else
            Button7.BackColor = Color.FromArgb(64, 64, 64)
        End If

        If Button7.BackColor = Color.FromArgb(64, 64, 64) Then
            PictureBox1.Hide()
        Else
            PictureBox1.Show()
        End If

        ' PictureBox100 spans x 333 to 707 and PictureBox101 spans x 713 to 1087, both ending at y
        ' 406, above the chart box that starts at y 412. All three boxes can therefore be visible
        ' at once without covering each other.
        If Button7.BackColor = Color.FromArgb(64, 64, 64) Then
            PictureBox100.Hide()
        Else
            PictureBox100.Show()
        End If

        ' Each of the three visibility tests reads the same BackColor, which nothing changes
        ' between them, so the three boxes are always shown or hidden together.
        If Button7.BackColor = Color.FromArgb(64, 64, 64) Then
            PictureBox101.Hide()
        Else
            PictureBox101.Show()
        End If

    End Sub

    ''' <summary>
    ''' Shows PictureBox2 alone when Button3 turns Green. It uses the same hide, toggle and show
    ''' sequence as Button1's handler, with a different target box.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click


        For Each ctrl In Me.Controls
            If TypeOf ctrl Is PictureBox Then
                CType(ctrl, PictureBox).Hide()
            End If
        Next

        If Button3.BackColor = Color.FromArgb(64, 64, 64) Then
            Button3.BackColor = Color.Green
        Else
            Button3.BackColor = Color.FromArgb(64, 64, 64)
        End If


        If Button3.BackColor = Color.FromArgb(64, 64, 64) Then
            PictureBox2.Hide()
        Else
            PictureBox2.Show()
        End If
    End Sub

    ''' <summary>
    ''' Shows PictureBox2 plus the shared PictureBox100 and PictureBox101 on a Green toggle,
    ''' following the pattern of Button7's handler. Button3's handler shows the same PictureBox2, so
    ''' the two buttons differ only in whether the shared pair appears.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click

        For Each ctrl In Me.Controls
            If TypeOf ctrl Is PictureBox Then
                CType(ctrl, PictureBox).Hide()
            End If
        Next

        If Button6.BackColor = Color.FromArgb(64, 64, 64) Then
            Button6.BackColor = Color.Green
        Else
            Button6.BackColor = Color.FromArgb(64, 64, 64)
        End If


        If Button6.BackColor = Color.FromArgb(64, 64, 64) Then
            PictureBox2.Hide()
        Else
            PictureBox2.Show()
        End If

        If Button6.BackColor = Color.FromArgb(64, 64, 64) Then
            PictureBox100.Hide()
        Else
            PictureBox100.Show()
        End If


        If Button6.BackColor = Color.FromArgb(64, 64, 64) Then
            PictureBox101.Hide()
        Else
            PictureBox101.Show()
        End If

    End Sub

    ''' <summary>
    ''' Shows PictureBox3 alone when Button4 turns Green; no other handler in this class shows
    ''' PictureBox3.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click

        For Each ctrl In Me.Controls
            If TypeOf ctrl Is PictureBox Then
                CType(ctrl, PictureBox).Hide()
            End If
        Next

        If Button4.BackColor = Color.FromArgb(64, 64, 64) Then
            Button4.BackColor = Color.Green
        Else
            Button4.BackColor = Color.FromArgb(64, 64, 64)
        End If

        If Button4.BackColor = Color.FromArgb(64, 64, 64) Then
            PictureBox3.Hide()
        Else
            PictureBox3.Show()
        End If

    End Sub

    ''' <summary>
    ''' Shows PictureBox4 with the shared pair. The handlers for Button21 and Button26 show exactly
    ''' the same three boxes, so the same images appear whichever of these three buttons is turned
    ''' Green.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click

        For Each ctrl In Me.Controls
            If TypeOf ctrl Is PictureBox Then
                CType(ctrl, PictureBox).Hide()
            End If
        Next

        If Button5.BackColor = Color.FromArgb(64, 64, 64) Then
            Button5.BackColor = Color.Green
        Else
            Button5.BackColor = Color.FromArgb(64, 64, 64)
        End If


        If Button5.BackColor = Color.FromArgb(64, 64, 64) Then
            PictureBox4.Hide()
        Else
            PictureBox4.Show()
        End If

        ' The shared pair is tested separately from PictureBox4, so removing the pair from this
        ' button means deleting both of the following blocks and leaving the PictureBox4 block in
        ' place.
        If Button5.BackColor = Color.FromArgb(64, 64, 64) Then
            PictureBox100.Hide()
        Else
            PictureBox100.Show()
        End If


        If Button5.BackColor = Color.FromArgb(64, 64, 64) Then
            PictureBox101.Hide()
        Else
            PictureBox101.Show()
        End If



    End Sub

    Private Sub Panel2_Paint(sender As Object, e As PaintEventArgs) Handles Panel2.Paint

    End Sub

    ''' <summary>
    ''' Shows PictureBox5 alone when Button25 turns Green; this box is reached only through this
    ''' handler.
    ''' </summary>
    Private Sub Button25_Click(sender As Object, e As EventArgs) Handles Button25.Click

        For Each ctrl In Me.Controls
            If TypeOf ctrl Is PictureBox Then
                CType(ctrl, PictureBox).Hide()
            End If
        Next

        If Button25.BackColor = Color.FromArgb(64, 64, 64) Then
            Button25.BackColor = Color.Green
        Else
            Button25.BackColor = Color.FromArgb(64, 64, 64)
        End If


        If Button25.BackColor = Color.FromArgb(64, 64, 64) Then
            PictureBox5.Hide()
        Else
            PictureBox5.Show()
        End If

    End Sub

    ''' <summary>
    ''' Shows PictureBox6 alone when Button23 turns Green; no other handler targets PictureBox6.
    ''' </summary>
    Private Sub Button23_Click(sender As Object, e As EventArgs) Handles Button23.Click

        For Each ctrl In Me.Controls
            If TypeOf ctrl Is PictureBox Then
                CType(ctrl, PictureBox).Hide()
            End If
        Next

        If Button23.BackColor = Color.FromArgb(64, 64, 64) Then
            Button23.BackColor = Color.Green
        Else
            Button23.BackColor = Color.FromArgb(64, 64, 64)
        End If


        If Button23.BackColor = Color.FromArgb(64, 64, 64) Then
            PictureBox6.Hide()
        Else
            PictureBox6.Show()
        End If

    End Sub

    ''' <summary>
    ''' Targets PictureBox4 and the shared pair, the same set as Button5's handler. To change what
    ''' this button displays, all three Show calls below have to be edited, not just the first.
    ''' </summary>
    Private Sub Button21_Click(sender As Object, e As EventArgs) Handles Button21.Click

        For Each ctrl In Me.Controls
            If TypeOf ctrl Is PictureBox Then
                CType(ctrl, PictureBox).Hide()
            End If
        Next

        If Button21.BackColor = Color.FromArgb(64, 64, 64) Then
            Button21.BackColor = Color.Green
        Else
            Button21.BackColor = Color.FromArgb(64, 64, 64)
        End If


        If Button21.BackColor = Color.FromArgb(64, 64, 64) Then
            PictureBox4.Hide()
        Else
            PictureBox4.Show()
        End If

        If Button21.BackColor = Color.FromArgb(64, 64, 64) Then
            PictureBox100.Hide()
        Else
            PictureBox100.Show()
        End If


        If Button21.BackColor = Color.FromArgb(64, 64, 64) Then
            PictureBox101.Hide()
        Else
            PictureBox101.Show()
        End If

    End Sub

    ''' <summary>
    ''' Also shows PictureBox4 with PictureBox100 and PictureBox101. Its Green state is kept on
    ''' Button26 alone, so turning Button5 or Button21 Green beforehand does not change whether this
    ''' click shows or hides the boxes.
    ''' </summary>
    Private Sub Button26_Click(sender As Object, e As EventArgs) Handles Button26.Click

        For Each ctrl In Me.Controls
            If TypeOf ctrl Is PictureBox Then
                CType(ctrl, PictureBox).Hide()
            End If
        Next

        If Button26.BackColor = Color.FromArgb(64, 64, 64) Then
            Button26.BackColor = Color.Green
        Else
            Button26.BackColor = Color.FromArgb(64, 64, 64)
        End If


        If Button26.BackColor = Color.FromArgb(64, 64, 64) Then
            PictureBox4.Hide()
        Else
            PictureBox4.Show()
        End If

        If Button26.BackColor = Color.FromArgb(64, 64, 64) Then
            PictureBox100.Hide()
        Else
            PictureBox100.Show()
        End If


        If Button26.BackColor = Color.FromArgb(64, 64, 64) Then
            PictureBox101.Hide()
        Else
            PictureBox101.Show()
        End If

    End Sub

    ''' <summary>
    ''' Shows PictureBox11 with the shared pair when Button20 turns Green; PictureBox11 appears only
    ''' through this handler.
    ''' </summary>
    Private Sub Button20_Click(sender As Object, e As EventArgs) Handles Button20.Click

        For Each ctrl In Me.Controls
            If TypeOf ctrl Is PictureBox Then
                CType(ctrl, PictureBox).Hide()
            End If
        Next

        If Button20.BackColor = Color.FromArgb(64, 64, 64) Then
            Button20.BackColor = Color.Green
        Else
            Button20.BackColor = Color.FromArgb(64, 64, 64)
        End If


        If Button20.BackColor = Color.FromArgb(64, 64, 64) Then
            PictureBox11.Hide()
        Else
            PictureBox11.Show()
        End If

        If Button20.BackColor = Color.FromArgb(64, 64, 64) Then
            PictureBox100.Hide()
        Else
            PictureBox100.Show()
        End If


        If Button20.BackColor = Color.FromArgb(64, 64, 64) Then
            PictureBox101.Hide()
        Else
            PictureBox101.Show()
        End If
    End Sub

    ''' <summary>
    ''' Shows PictureBox14 with the shared pair. Six handlers target PictureBox14 this way, those of
    ''' Button31, Button29, Button16, Button14, Button9 and Button8, and each depends only on its
    ''' own button's color.
    ''' </summary>
    Private Sub Button31_Click(sender As Object, e As EventArgs) Handles Button31.Click


        For Each ctrl In Me.Controls
            If TypeOf ctrl Is PictureBox Then
                CType(ctrl, PictureBox).Hide()
            End If
        Next

        If Button31.BackColor = Color.FromArgb(64, 64, 64) Then
            Button31.BackColor = Color.Green
        Else
            Button31.BackColor = Color.FromArgb(64, 64, 64)
        End If


        If Button31.BackColor = Color.FromArgb(64, 64, 64) Then
            PictureBox14.Hide()
        Else
            PictureBox14.Show()
        End If

        If Button31.BackColor = Color.FromArgb(64, 64, 64) Then
            PictureBox100.Hide()
        Else
            PictureBox100.Show()
        End If


        If Button31.BackColor = Color.FromArgb(64, 64, 64) Then
            PictureBox101.Hide()
        Else
            PictureBox101.Show()
        End If

    End Sub

    ''' <summary>
    ''' Shows the same three boxes as Button31's handler, PictureBox14, PictureBox100 and
    ''' PictureBox101, each shown only if Button29 is Green after the toggle.
    ''' </summary>
    Private Sub Button29_Click(sender As Object, e As EventArgs) Handles Button29.Click

        For Each ctrl In Me.Controls
            If TypeOf ctrl Is PictureBox Then
                CType(ctrl, PictureBox).Hide()
            End If
        Next

        If Button29.BackColor = Color.FromArgb(64, 64, 64) Then
            Button29.BackColor = Color.Green
        Else
            Button29.BackColor = Color.FromArgb(64, 64, 64)
        End If


        If Button29.BackColor = Color.FromArgb(64, 64, 64) Then
            PictureBox14.Hide()
        Else
            PictureBox14.Show()
        End If

        If Button29.BackColor = Color.FromArgb(64, 64, 64) Then
            PictureBox100.Hide()
        Else
            PictureBox100.Show()
        End If


        If Button29.BackColor = Color.FromArgb(64, 64, 64) Then
            PictureBox101.Hide()
        Else
            PictureBox101.Show()
        End If
    End Sub

    ''' <summary>
    ''' Trace after clicking Button31 and then Button16: the loop hides the three boxes that
    ''' Button31's click showed, Button16 turns Green and the same three boxes appear again, while
    ''' Button31 stays Green.
    ''' </summary>
    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click

        For Each ctrl In Me.Controls
            If TypeOf ctrl Is PictureBox Then
                CType(ctrl, PictureBox).Hide()
            End If
        Next

        If Button16.BackColor = Color.FromArgb(64, 64, 64) Then
            Button16.BackColor = Color.Green
        Else
            Button16.BackColor = Color.FromArgb(64, 64, 64)
        End If


        If Button16.BackColor = Color.FromArgb(64, 64, 64) Then
            PictureBox14.Hide()
        Else
            PictureBox14.Show()
        End If

        If Button16.BackColor = Color.FromArgb(64, 64, 64) Then
            PictureBox100.Hide()
        Else
            PictureBox100.Show()
        End If


        If Button16.BackColor = Color.FromArgb(64, 64, 64) Then
            PictureBox101.Hide()
        Else
            PictureBox101.Show()
        End If

    End Sub

    ''' <summary>
    ''' Shows PictureBox14 and the shared pair when Button14 turns Green; it is the fourth of the
    ''' six handlers that lead to PictureBox14.
    ''' </summary>
    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click

        For Each ctrl In Me.Controls
            If TypeOf ctrl Is PictureBox Then
                CType(ctrl, PictureBox).Hide()
            End If
        Next

        If Button14.BackColor = Color.FromArgb(64, 64, 64) Then
            Button14.BackColor = Color.Green
        Else
            Button14.BackColor = Color.FromArgb(64, 64, 64)
        End If


        If Button14.BackColor = Color.FromArgb(64, 64, 64) Then
            PictureBox14.Hide()
        Else
            PictureBox14.Show()
        End If

        If Button14.BackColor = Color.FromArgb(64, 64, 64) Then
            PictureBox100.Hide()
        Else
            PictureBox100.Show()
        End If


        If Button14.BackColor = Color.FromArgb(64, 64, 64) Then
            PictureBox101.Hide()
        Else
            PictureBox101.Show()
        End If

    End Sub

    ''' <summary>
    ''' Shows PictureBox7 alone when Button28 turns Green; this box is reached only through
    ''' Button28.
    ''' </summary>
    Private Sub Button28_Click(sender As Object, e As EventArgs) Handles Button28.Click

        For Each ctrl In Me.Controls
            If TypeOf ctrl Is PictureBox Then
                CType(ctrl, PictureBox).Hide()
            End If
        Next

        If Button28.BackColor = Color.FromArgb(64, 64, 64) Then
            Button28.BackColor = Color.Green
        Else
            Button28.BackColor = Color.FromArgb(64, 64, 64)
        End If


        If Button28.BackColor = Color.FromArgb(64, 64, 64) Then
            PictureBox7.Hide()
        Else
            PictureBox7.Show()
        End If
    End Sub

    ''' <summary>
    ''' Shows PictureBox8 alone when Button27 turns Green; no other handler targets PictureBox8.
    ''' </summary>
    Private Sub Button27_Click(sender As Object, e As EventArgs) Handles Button27.Click

        For Each ctrl In Me.Controls
            If TypeOf ctrl Is PictureBox Then
                CType(ctrl, PictureBox).Hide()
            End If
        Next

        If Button27.BackColor = Color.FromArgb(64, 64, 64) Then
            Button27.BackColor = Color.Green
        Else
            Button27.BackColor = Color.FromArgb(64, 64, 64)
        End If


        If Button27.BackColor = Color.FromArgb(64, 64, 64) Then
            PictureBox8.Hide()
        Else
            PictureBox8.Show()
        End If
    End Sub

    ''' <summary>
    ''' Shows PictureBox9 alone when Button24 turns Green; this box appears only through this
    ''' handler.
    ''' </summary>
    Private Sub Button24_Click(sender As Object, e As EventArgs) Handles Button24.Click

        For Each ctrl In Me.Controls
            If TypeOf ctrl Is PictureBox Then
                CType(ctrl, PictureBox).Hide()
            End If
        Next

        If Button24.BackColor = Color.FromArgb(64, 64, 64) Then
            Button24.BackColor = Color.Green
        Else
            Button24.BackColor = Color.FromArgb(64, 64, 64)
        End If


        If Button24.BackColor = Color.FromArgb(64, 64, 64) Then
            PictureBox9.Hide()
        Else
            PictureBox9.Show()
        End If
    End Sub

    ''' <summary>
    ''' Shows PictureBox10 alone when Button22 turns Green; no other handler targets PictureBox10.
    ''' </summary>
    Private Sub Button22_Click(sender As Object, e As EventArgs) Handles Button22.Click

        For Each ctrl In Me.Controls
            If TypeOf ctrl Is PictureBox Then
                CType(ctrl, PictureBox).Hide()
            End If
        Next

        If Button22.BackColor = Color.FromArgb(64, 64, 64) Then
            Button22.BackColor = Color.Green
        Else
            Button22.BackColor = Color.FromArgb(64, 64, 64)
        End If


        If Button22.BackColor = Color.FromArgb(64, 64, 64) Then
            PictureBox10.Hide()
        Else
            PictureBox10.Show()
        End If
    End Sub

    ''' <summary>
    ''' Shows PictureBox12 with the shared pair. Button15's handler shows the same three boxes,
    ''' keyed to Button15's color instead.
    ''' </summary>
    Private Sub Button30_Click(sender As Object, e As EventArgs) Handles Button30.Click

        For Each ctrl In Me.Controls
            If TypeOf ctrl Is PictureBox Then
                CType(ctrl, PictureBox).Hide()
            End If
        Next

        If Button30.BackColor = Color.FromArgb(64, 64, 64) Then
            Button30.BackColor = Color.Green
        Else
            Button30.BackColor = Color.FromArgb(64, 64, 64)
        End If


        If Button30.BackColor = Color.FromArgb(64, 64, 64) Then
            PictureBox12.Hide()
        Else
            PictureBox12.Show()
        End If

        If Button30.BackColor = Color.FromArgb(64, 64, 64) Then
            PictureBox100.Hide()
        Else
            PictureBox100.Show()
        End If


        If Button30.BackColor = Color.FromArgb(64, 64, 64) Then
            PictureBox101.Hide()
        Else
            PictureBox101.Show()
        End If

    End Sub

    ''' <summary>
    ''' Shows PictureBox12, PictureBox100 and PictureBox101 when Button15 turns Green, the same set
    ''' as Button30's handler.
    ''' </summary>
    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click


        For Each ctrl In Me.Controls
            If TypeOf ctrl Is PictureBox Then
                CType(ctrl, PictureBox).Hide()
            End If
        Next

        If Button15.BackColor = Color.FromArgb(64, 64, 64) Then
            Button15.BackColor = Color.Green
        Else
            Button15.BackColor = Color.FromArgb(64, 64, 64)
        End If


        If Button15.BackColor = Color.FromArgb(64, 64, 64) Then
            PictureBox12.Hide()
        Else
            PictureBox12.Show()
        End If

        If Button15.BackColor = Color.FromArgb(64, 64, 64) Then
            PictureBox100.Hide()
        Else
            PictureBox100.Show()
        End If


        If Button15.BackColor = Color.FromArgb(64, 64, 64) Then
            PictureBox101.Hide()
        Else
            PictureBox101.Show()
        End If

    End Sub

    ''' <summary>
    ''' Shows PictureBox13 with the shared pair. Button19's handler shows the same three boxes,
    ''' keyed to Button19's color instead.
    ''' </summary>
    Private Sub Button34_Click(sender As Object, e As EventArgs) Handles Button34.Click

        For Each ctrl In Me.Controls
            If TypeOf ctrl Is PictureBox Then
                CType(ctrl, PictureBox).Hide()
            End If
        Next

        If Button34.BackColor = Color.FromArgb(64, 64, 64) Then
            Button34.BackColor = Color.Green
        Else
            Button34.BackColor = Color.FromArgb(64, 64, 64)
        End If


        If Button34.BackColor = Color.FromArgb(64, 64, 64) Then
            PictureBox13.Hide()
        Else
            PictureBox13.Show()
        End If

        If Button34.BackColor = Color.FromArgb(64, 64, 64) Then
            PictureBox100.Hide()
        Else
            PictureBox100.Show()
        End If


        If Button34.BackColor = Color.FromArgb(64, 64, 64) Then
            PictureBox101.Hide()
        Else
            PictureBox101.Show()
        End If

    End Sub

    ''' <summary>
    ''' Shows PictureBox13, PictureBox100 and PictureBox101 when Button19 turns Green, matching
    ''' Button34's handler.
    ''' </summary>
    Private Sub Button19_Click(sender As Object, e As EventArgs) Handles Button19.Click

        For Each ctrl In Me.Controls
            If TypeOf ctrl Is PictureBox Then
                CType(ctrl, PictureBox).Hide()
            End If
        Next

        If Button19.BackColor = Color.FromArgb(64, 64, 64) Then
            Button19.BackColor = Color.Green
        Else
            Button19.BackColor = Color.FromArgb(64, 64, 64)
        End If


        If Button19.BackColor = Color.FromArgb(64, 64, 64) Then
            PictureBox13.Hide()
        Else
            PictureBox13.Show()
        End If


        ' The shared-pair tests here run in the same order as elsewhere. Because all of them read
        ' Button19's color, that order does not affect what ends up visible.
        If Button19.BackColor = Color.FromArgb(64, 64, 64) Then
            PictureBox100.Hide()
        Else
            PictureBox100.Show()
        End If

        If Button19.BackColor = Color.FromArgb(64, 64, 64) Then
            PictureBox101.Hide()
        Else
            PictureBox101.Show()
        End If

    End Sub

    ''' <summary>
    ''' Shows PictureBox15 with the shared pair. Button17's handler shows the same three boxes,
    ''' keyed to Button17's color instead.
    ''' </summary>
    Private Sub Button32_Click(sender As Object, e As EventArgs) Handles Button32.Click

        For Each ctrl In Me.Controls
            If TypeOf ctrl Is PictureBox Then
                CType(ctrl, PictureBox).Hide()
            End If
        Next

        If Button32.BackColor = Color.FromArgb(64, 64, 64) Then
            Button32.BackColor = Color.Green
        Else
            Button32.BackColor = Color.FromArgb(64, 64, 64)
        End If


        If Button32.BackColor = Color.FromArgb(64, 64, 64) Then
            PictureBox15.Hide()
        Else
            PictureBox15.Show()
        End If


        If Button32.BackColor = Color.FromArgb(64, 64, 64) Then
            PictureBox100.Hide()
        Else
            PictureBox100.Show()
        End If

        If Button32.BackColor = Color.FromArgb(64, 64, 64) Then
            PictureBox101.Hide()
        Else
            PictureBox101.Show()
        End If

    End Sub

    ''' <summary>
    ''' Shows PictureBox15, PictureBox100 and PictureBox101 when Button17 turns Green, matching
    ''' Button32's handler.
    ''' </summary>
    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click

        For Each ctrl In Me.Controls
            If TypeOf ctrl Is PictureBox Then
                CType(ctrl, PictureBox).Hide()
            End If
        Next

        If Button17.BackColor = Color.FromArgb(64, 64, 64) Then
            Button17.BackColor = Color.Green
        Else
            Button17.BackColor = Color.FromArgb(64, 64, 64)
        End If


        If Button17.BackColor = Color.FromArgb(64, 64, 64) Then
            PictureBox15.Hide()
        Else
            PictureBox15.Show()
        End If

        If Button17.BackColor = Color.FromArgb(64, 64, 64) Then
            PictureBox100.Hide()
        Else
            PictureBox100.Show()
        End If


        If Button17.BackColor = Color.FromArgb(64, 64, 64) Then
            PictureBox101.Hide()
        Else
            PictureBox101.Show()
        End If

    End Sub

    ''' <summary>
    ''' Shows PictureBox16 with the shared pair. Button18's handler shows the same three boxes,
    ''' keyed to Button18's color instead.
    ''' </summary>
    Private Sub Button33_Click(sender As Object, e As EventArgs) Handles Button33.Click


        For Each ctrl In Me.Controls
            If TypeOf ctrl Is PictureBox Then
                CType(ctrl, PictureBox).Hide()
            End If
        Next

        If Button33.BackColor = Color.FromArgb(64, 64, 64) Then
            Button33.BackColor = Color.Green
        Else
            Button33.BackColor = Color.FromArgb(64, 64, 64)
        End If


        If Button33.BackColor = Color.FromArgb(64, 64, 64) Then
            PictureBox16.Hide()
        Else
            PictureBox16.Show()
        End If

        If Button33.BackColor = Color.FromArgb(64, 64, 64) Then
            PictureBox100.Hide()
        Else
            PictureBox100.Show()
        End If


        If Button33.BackColor = Color.FromArgb(64, 64, 64) Then
            PictureBox101.Hide()
        Else
            PictureBox101.Show()
        End If

    End Sub

    ''' <summary>
    ''' Shows PictureBox16, PictureBox100 and PictureBox101 when Button18 turns Green, matching
    ''' Button33's handler.
    ''' </summary>
    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click


        For Each ctrl In Me.Controls
            If TypeOf ctrl Is PictureBox Then
                CType(ctrl, PictureBox).Hide()
            End If
        Next

        If Button18.BackColor = Color.FromArgb(64, 64, 64) Then
            Button18.BackColor = Color.Green
        Else
            Button18.BackColor = Color.FromArgb(64, 64, 64)
        End If


        If Button18.BackColor = Color.FromArgb(64, 64, 64) Then
            PictureBox16.Hide()
        Else
            PictureBox16.Show()
        End If

        If Button18.BackColor = Color.FromArgb(64, 64, 64) Then
            PictureBox100.Hide()
        Else
            PictureBox100.Show()
        End If


        If Button18.BackColor = Color.FromArgb(64, 64, 64) Then
            PictureBox101.Hide()
        Else
            PictureBox101.Show()
        End If

    End Sub

    ''' <summary>
    ''' Shows PictureBox17 alone when Button13 turns Green; this box is reached only through this
    ''' handler.
    ''' </summary>
    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click


        For Each ctrl In Me.Controls
            If TypeOf ctrl Is PictureBox Then
                CType(ctrl, PictureBox).Hide()
            End If
        Next

        If Button13.BackColor = Color.FromArgb(64, 64, 64) Then
            Button13.BackColor = Color.Green
        Else
            Button13.BackColor = Color.FromArgb(64, 64, 64)
        End If


        If Button13.BackColor = Color.FromArgb(64, 64, 64) Then
            PictureBox17.Hide()
        Else
            PictureBox17.Show()
        End If

    End Sub

    ''' <summary>
    ''' Shows PictureBox18 alone when Button11 turns Green; no other handler targets PictureBox18.
    ''' </summary>
    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click

        For Each ctrl In Me.Controls
            If TypeOf ctrl Is PictureBox Then
                CType(ctrl, PictureBox).Hide()
            End If
        Next

        If Button11.BackColor = Color.FromArgb(64, 64, 64) Then
            Button11.BackColor = Color.Green
        Else
            Button11.BackColor = Color.FromArgb(64, 64, 64)
        End If


        If Button11.BackColor = Color.FromArgb(64, 64, 64) Then
            PictureBox18.Hide()
        Else
            PictureBox18.Show()
        End If

    End Sub

    ''' <summary>
    ''' Shows PictureBox14 with the shared pair, the same images as the handlers of Button31,
    ''' Button29, Button16, Button14 and Button8.
    ''' </summary>
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click


        For Each ctrl In Me.Controls
            If TypeOf ctrl Is PictureBox Then
                CType(ctrl, PictureBox).Hide()
            End If
        Next

        If Button9.BackColor = Color.FromArgb(64, 64, 64) Then
            Button9.BackColor = Color.Green
        Else
            Button9.BackColor = Color.FromArgb(64, 64, 64)
        End If

        If Button9.BackColor = Color.FromArgb(64, 64, 64) Then
            PictureBox14.Hide()
        Else
            PictureBox14.Show()
        End If

        If Button9.BackColor = Color.FromArgb(64, 64, 64) Then
            PictureBox100.Hide()
        Else
            PictureBox100.Show()
        End If


        If Button9.BackColor = Color.FromArgb(64, 64, 64) Then
            PictureBox101.Hide()
        Else
            PictureBox101.Show()
        End If
    End Sub

    ''' <summary>
    ''' Shows PictureBox14, PictureBox100 and PictureBox101 when Button8 turns Green; this is the
    ''' last of the six handlers that lead to PictureBox14.
    ''' </summary>
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click

        For Each ctrl In Me.Controls
            If TypeOf ctrl Is PictureBox Then
                CType(ctrl, PictureBox).Hide()
            End If
        Next

        If Button8.BackColor = Color.FromArgb(64, 64, 64) Then
            Button8.BackColor = Color.Green
        Else
            Button8.BackColor = Color.FromArgb(64, 64, 64)
        End If


        If Button8.BackColor = Color.FromArgb(64, 64, 64) Then
            PictureBox14.Hide()
        Else
            PictureBox14.Show()
        End If

        If Button8.BackColor = Color.FromArgb(64, 64, 64) Then
            PictureBox100.Hide()
        Else
            PictureBox100.Show()
        End If


        If Button8.BackColor = Color.FromArgb(64, 64, 64) Then
            PictureBox101.Hide()
        Else
            PictureBox101.Show()
        End If

    End Sub

    ''' <summary>
    ''' Shows PictureBox19 alone when Button12 turns Green; this box appears only through this
    ''' handler.
    ''' </summary>
    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click


        For Each ctrl In Me.Controls
            If TypeOf ctrl Is PictureBox Then
                CType(ctrl, PictureBox).Hide()
            End If
        Next

        If Button12.BackColor = Color.FromArgb(64, 64, 64) Then
            Button12.BackColor = Color.Green
        Else
            Button12.BackColor = Color.FromArgb(64, 64, 64)
        End If

        If Button12.BackColor = Color.FromArgb(64, 64, 64) Then
            PictureBox19.Hide()
        Else
            PictureBox19.Show()
        End If

    End Sub

    ''' <summary>
    ''' Shows PictureBox20 alone when Button10 turns Green; no other handler targets PictureBox20.
    ''' </summary>
    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click


        For Each ctrl In Me.Controls
            If TypeOf ctrl Is PictureBox Then
                CType(ctrl, PictureBox).Hide()
            End If
        Next

        If Button10.BackColor = Color.FromArgb(64, 64, 64) Then
            Button10.BackColor = Color.Green
        Else
            Button10.BackColor = Color.FromArgb(64, 64, 64)
        End If

        ' As in every handler, this test runs after the toggle. Trace: Button10 starts gray, the
        ' first click sets Green and PictureBox20 appears, and the next click sets gray and leaves
        ' it hidden.
        If Button10.BackColor = Color.FromArgb(64, 64, 64) Then
            PictureBox20.Hide()
        Else
            PictureBox20.Show()
        End If
    End Sub

End Class
