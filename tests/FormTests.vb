<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>The jobs of the main window, each run as a user runs it: the form shown, its controls used.</summary>
Public Class FormTests
    ''' <summary>
    ''' Reads the "URBC.Resources" resources from Form1's own assembly, so
    ''' TableKindSwitchesPictureDoubleZeroAndHint can compare the table picture with the "American"
    ''' and "Euro" images.
    ''' </summary>
    Private Shared ReadOnly Art As New Resources.ResourceManager("URBC.Resources", GetType(URBC.Form1).Assembly)

    ''' <summary>Creates Form1 and shows it, as clicks only work on a shown form.</summary>
    Friend Shared Function ShownForm() As URBC.Form1
        Dim form As New URBC.Form1()
        form.Show()
        Return form
    End Function

    ''' <summary>Names of the highlight boxes over the table that show.</summary>
    Friend Shared Function Highlights(form As URBC.Form1) As String()
        ' Only visible boxes count, and ordinal sorting puts capitals first, so "Middle2to1" and
        ' "Third12" come before "nineteento36". The result then does not depend on the order of
        ' Panel5's controls.
        Return form.Panel5.Controls.OfType(Of PictureBox)().Where(Function(box) box.Visible).Select(Function(box) box.Name).OrderBy(Function(name) name, StringComparer.Ordinal).ToArray()
    End Function

    Friend Shared Function Items(list As ListBox) As String()
        ' Items are turned into their display text, so lists can be compared with plain string
        ' arrays.
        Return list.Items.Cast(Of Object)().Select(Function(item) item.ToString()).ToArray()
    End Function

    <Fact>
    Public Sub StartsWithForm1AsMainWindowAndEndsWhenItCloses()
        ' Forms already open are noted first, so the timer can pick out only the window that Main
        ' opens.
        Dim earlier = Application.OpenForms.Cast(Of Form)().ToList()
        Dim main As Form = Nothing
        ' Main runs a message loop and does not return while its window is open. This timer ticks
        ' on that loop every 50 ms and closes the new window, and that close lets Main return.
        Dim closer As New Timer With {.Interval = 50}
        AddHandler closer.Tick,
            Sub()
                main = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(open) Not earlier.Contains(open))
                If main IsNot Nothing Then
                    closer.Stop()
                    main.Close()
                End If
            End Sub
        closer.Start()
        ' Returns only after the timer has closed the main window.
        URBC.My.MyApplication.Main(New String() {})
        closer.Dispose()
        Dim form = Assert.IsType(Of URBC.Form1)(main)
        ' A shown window that is closed is disposed, which proves that closing it ended the run.
        Assert.True(form.IsDisposed)
        Dim images = {form.PictureBox1.BackgroundImage, form.Panel5.BackgroundImage, form.thirty2Red.BackgroundImage, form.Virgin.BackgroundImage, form.Gala.BackgroundImage}
        ' Checks that every picture and every highlight box got its image from the resources while
        ' the form was built.
        Assert.All(images.Concat(form.Panel5.Controls.OfType(Of PictureBox)().Select(Function(box) box.Image)), Sub(image) Assert.NotNull(image))
    End Sub

    <Fact>
    Public Sub CalculateSuggestsFromTheNumbersChosenInTheDropDown()
        Dim form = ShownForm()
        form.Number.SelectedItem = "22"
        form.Calculate.PerformClick()
        form.Number.SelectedItem = "6"
        form.Calculate.PerformClick()
        ' History lists the newest spin first.
        Assert.Equal({"6", "22"}, Items(form.History))
        ' Results come in a fixed group order: dozen, colour, parity, half, column.
        Assert.Equal({"3rd 12", "Red", "Odd", "19-36", "Middle 2 to 1"}, Items(form.Results))
        Assert.Equal({"Middle2to1", "Third12", "nineteento36", "odd", "red"}, Highlights(form))
    End Sub

    <Fact>
    Public Sub NumbersPickedOnTheTableAreCalculated()
        Dim form = ShownForm()
        form.No17.Checked = True
        ' Checking a number on the table writes that number into the Number box.
        Assert.Equal("17", form.Number.Text)
        form.Calculate.PerformClick()
        ' The double zero is switched on first, because No00 shows only on the American table.
        form.RadioButton2.Checked = True
        form.No00.Checked = True
        ' The double zero is entered as "0".
        Assert.Equal("0", form.Number.Text)
        form.Calculate.PerformClick()
        Assert.Equal({"0", "17"}, Items(form.History))
        Assert.Equal({"3rd 12", "Red", "Even", "19-36", "Top 2 to 1"}, Items(form.Results))
    End Sub

    <Fact>
    Public Sub ResetClearsEverythingAndSelectsZero()
        Dim form = ShownForm()
        form.Number.SelectedItem = "9"
        form.Calculate.PerformClick()
        form.Reset.PerformClick()
        Assert.Empty(form.History.Items)
        Assert.Empty(form.Results.Items)
        Assert.Empty(Highlights(form))
        Assert.Equal("0", form.Number.Text)
    End Sub

    <Fact>
    Public Sub TableKindSwitchesPictureDoubleZeroAndHint()
        Dim form = ShownForm()
        form.RadioButton2.Checked = True
        Assert.True(form.No00.Visible)
        Assert.Equal("For the double or single zero, select '0'", form.Label10.Text)
        ' Compares only the top-left pixel, not the image objects, so this check relies on the two
        ' images differing at that corner.
        Assert.Equal(Pixel(Art.GetObject("American")), Pixel(form.Panel5.BackgroundImage))
        form.RadioButton1.Checked = True
        Assert.False(form.No00.Visible)
        Assert.Equal("", form.Label10.Text)
        Assert.Equal(Pixel(Art.GetObject("Euro")), Pixel(form.Panel5.BackgroundImage))
    End Sub

    Private Shared Function Pixel(image As Bitmap) As Color
        Return image.GetPixel(0, 0)
    End Function

    <Fact>
    Public Sub PartnerLogosOpenTheirPageAndShowTheMessage()
        Dim form = ShownForm()
        ' OnClick is protected, and PictureBox has no PerformClick, so the Click event is raised
        ' through reflection.
        Dim raiseClick = GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic)
        For Each logo In {form.thirty2Red, form.Virgin, form.Gala}
            ' The label is cleared before each logo, so each logo's own click must set the message
            ' again.
            form.Label5.Text = ""
            raiseClick.Invoke(logo, {EventArgs.Empty})
            Assert.Equal("Now you can start winning!", form.Label5.Text)
        Next
    End Sub
End Class
