''' <summary>
''' Tests Form1 by running its real WinForms code and checking button colors and which PictureBoxes
''' are visible. The startup test starts the program's entry point and uses an Application.Idle
''' handler to capture the open form and close it, which ends the message loop. Each other case
''' builds a fresh shown Form1, clicks buttons with PerformClick, and compares the button colors and
''' the sorted names of the visible PictureBoxes. The shared helpers find controls by name or by
''' type.
''' </summary>
Public Class Form1Tests
    Private Shared ReadOnly Gray As Color = Color.FromArgb(64, 64, 64)

    ' The program's own entry point opens Form1 as its main form, with gray buttons and the images.
    <Fact>
    Public Sub StartOpensForm1WithGrayButtonsAndAllImages()
        Dim opened As Form = Nothing
        Dim images As New List(Of Image)
        Dim colors As New List(Of Color)
        ' Idle fires while the entry point's message loop runs, so this handler inspects the form
        ' from inside that loop, then closes it so the Invoke below can return.
        Dim onIdle As EventHandler =
            Sub(sender, e)
                ' Idle can fire before the main form exists, so early calls do nothing.
                If Application.OpenForms.Count = 0 Then Return
                opened = Application.OpenForms(0)
                images.AddRange(PictureBoxes(opened).Select(Function(box) box.Image))
                ' Buttons are gathered recursively through containers, but Button2 is left out of
                ' the gray check.
                colors.AddRange(AllButtons(opened).Where(Function(b) b.Name <> "Button2").Select(Function(b) b.BackColor))
                opened.Close()
            End Sub
        AddHandler Application.Idle, onIdle
        Try
            ' The argument array holds one empty String array, which stands for empty command-line
            ' arguments.
            GetType(Form1).Assembly.EntryPoint.Invoke(Nothing, {New String() {}})
        Finally
            ' Application.Idle is a shared event, so leaving the handler attached would let it
            ' close forms in later tests.
            RemoveHandler Application.Idle, onIdle
        End Try

        Assert.IsType(Of Form1)(opened)
        Assert.Equal("Spin and Go by SOLRITRA 3.0", opened.Text)
        Assert.Equal(22, images.Count)
        Assert.All(images, Sub(image) Assert.NotNull(image))
        Assert.Equal(33, colors.Count)
        Assert.All(colors, Sub(c) Assert.Equal(Gray, c))
    End Sub

    ' Each row is a button and the numbers of the PictureBoxes it shows; "+" adds 100 and 101.
    <Fact>
    Public Sub ButtonSeatButtonsShowTheirCharts()
        CheckEachButton("Button1=1", "Button3=2", "Button4=3", "Button7=1+", "Button6=2+", "Button5=4+")
    End Sub

    <Fact>
    Public Sub SmallBlindSeatButtonsShowTheirCharts()
        CheckEachButton("Button25=5", "Button23=6", "Button28=7", "Button27=8", "Button24=9",
                        "Button22=10", "Button21=4+", "Button26=4+", "Button20=11+", "Button30=12+",
                        "Button34=13+", "Button31=14+", "Button29=14+", "Button32=15+", "Button33=16+")
    End Sub

    <Fact>
    Public Sub BigBlindSeatButtonsShowTheirCharts()
        CheckEachButton("Button13=17", "Button11=18", "Button12=19", "Button10=20", "Button9=14+",
                        "Button8=14+", "Button16=14+", "Button14=14+", "Button15=12+", "Button19=13+",
                        "Button17=15+", "Button18=16+")
    End Sub

    ' A second click hides; another button's click switches and leaves the first one Green.
    <Fact>
    Public Sub SecondClickHidesAndAnotherButtonSwitches()
        Using form = ShownForm1()
            Dim button1 = FindButton(form, "Button1")
            Dim button13 = FindButton(form, "Button13")
            ' Clicking the same button twice toggles it back to Gray with nothing shown.
            button1.PerformClick()
            button1.PerformClick()
            Assert.Equal(Gray, button1.BackColor)
            Assert.Empty(VisibleNames(form))

            button1.PerformClick()
            button13.PerformClick()
            Assert.Equal({"PictureBox17"}, VisibleNames(form))
            Assert.Equal(Color.Green, button1.BackColor)
            Assert.Equal(Color.Green, button13.BackColor)

            button1.PerformClick()
            Assert.Equal(Gray, button1.BackColor)
            Assert.Empty(VisibleNames(form))
        End Using
    End Sub

    Private Shared Sub CheckEachButton(ParamArray rows As String())
        For Each row In rows
            ' For example, "Button7=1+" trims to "Button7=1" and splits into "Button7" and "1", so
            ' the expected names are PictureBox1, PictureBox100 and PictureBox101.
            Dim parts = row.TrimEnd("+"c).Split("="c)
            Dim expected As New List(Of String) From {"PictureBox" & parts(1)}
            If row.EndsWith("+") Then expected.AddRange({"PictureBox100", "PictureBox101"})
            ' A new form for each row keeps one row's clicks from affecting the next.
            Using form = ShownForm1()
                Dim button = FindButton(form, parts(0))
                button.PerformClick()
                Assert.Equal(Color.Green, button.BackColor)
                ' Both lists are sorted with the same comparer, so their order matches even though
                ' "PictureBox100" sorts before "PictureBox11".
                Assert.Equal(expected.OrderBy(Function(n) n), VisibleNames(form))
            End Using
        Next
    End Sub

    Private Shared Function ShownForm1() As Form1
        Dim form As New Form1()
        form.Show()
        Return form
    End Function

    Private Shared Function FindButton(form As Form, name As String) As Button
        ' Find searches nested containers, and Single throws if the name matches no control or
        ' more than one.
        Return CType(form.Controls.Find(name, True).Single(), Button)
    End Function

    Private Shared Function AllButtons(parent As Control) As IEnumerable(Of Button)
        ' The recursion stops at a Button and does not look inside it.
        Return parent.Controls.Cast(Of Control)().SelectMany(
            Function(c) If(TypeOf c Is Button, {CType(c, Button)}, AllButtons(c)))
    End Function

    Private Shared Function PictureBoxes(form As Form) As List(Of PictureBox)
        ' Only direct children of the form are counted, so a PictureBox inside a container would
        ' not be seen.
        Return form.Controls.OfType(Of PictureBox)().ToList()
    End Function

    Private Shared Function VisibleNames(form As Form) As List(Of String)
        Return PictureBoxes(form).Where(Function(b) b.Visible).Select(Function(b) b.Name).OrderBy(Function(n) n).ToList()
    End Function
End Class
