''' <summary>
''' Checks the keyboard window, Form1, through its controls: chord types read from Chords.ini, the
''' flat and sharp root lists, the keys that Button2 marks, fold-over, capture, the help link and
''' the right-click menu. Each test gets a new Form1 and ends by closing every form, and the
''' missing-file cases move to an empty temporary folder and read the message box text through
''' TextOfMessageBox.
''' </summary>
Public Class KeyboardTests
    Implements IDisposable

    Private ReadOnly Keyboard As New Form1

    Public Sub New()
        ' Chords.ini and the help file are found through the current directory, so each test
        ' starts from the build output folder.
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAllForms()
    End Sub

    ''' <summary>
    ''' Returns the indices of the visible markers among SW0 to SW35, counting from 0.
    ''' </summary>
    Private Function LitMarkers() As Integer()
        Return Enumerable.Range(0, 36).Where(Function(i) Keyboard.Controls("SW" & i).Visible).ToArray()
    End Function

    <Fact>
    Public Sub ChordTypesAreReadFromChordsIni()
        Keyboard.Show()
        ' Every line after the first becomes one item, the text before '=' plus a space, so a line
        ' starting 'Maj7=' gives 'Maj7 '.
        Dim types = IO.File.ReadAllLines("Chords.ini").Skip(1).Select(Function(line) line.Split("="c)(0) & " ")
        Assert.Equal(types, Keyboard.Modelist.Items.Cast(Of String)())
    End Sub

    <Fact>
    Public Sub MissingChordsIniIsReported()
        Environment.CurrentDirectory = EmptyFolder()
        Assert.Equal("'Chords.ini' not found", TextOfMessageBox(AddressOf Keyboard.Show))
        Assert.Empty(Keyboard.Modelist.Items)
    End Sub

    <Fact>
    Public Sub SharpFlatKeepsThePitchAndSwapsTheLabels()
        Keyboard.Show()
        Keyboard.Rootlist1.SelectedItem = "Eb"
        Keyboard.Button1.PerformClick()
        Assert.Equal("D#", Keyboard.Rootlist2.Text)
        Assert.True(Keyboard.Rootlist2.Visible And Keyboard.Label1.Visible)
        Assert.False(Keyboard.Rootlist1.Visible Or Keyboard.Label2.Visible)

        Keyboard.Rootlist2.SelectedItem = "G#"
        Keyboard.Button1.PerformClick()
        Assert.Equal("Ab", Keyboard.Rootlist1.Text)
        Assert.True(Keyboard.Rootlist1.Visible And Keyboard.Label2.Visible)
        Assert.False(Keyboard.Rootlist2.Visible Or Keyboard.Label1.Visible)
    End Sub

    <Fact>
    Public Sub ShowMarksTheChordFromItsRoot()
        Keyboard.Show()
        Keyboard.Rootlist1.SelectedItem = "D"
        Keyboard.Modelist.SelectedItem = "Maj7 "
        Keyboard.Button2.PerformClick()
        ' These are steps 0, 4, 7 and 11 from D at key 2.
        Assert.Equal({2, 6, 9, 13}, LitMarkers())
    End Sub

    <Fact>
    Public Sub FoldoverBringsStepsAboveTwelveIntoTheRootsOctave()
        Keyboard.Show()
        Keyboard.Rootlist1.SelectedItem = "F"
        Keyboard.Modelist.SelectedItem = "13 "
        Keyboard.Button2.PerformClick()
        Assert.Equal({5, 9, 12, 15, 19, 26}, LitMarkers())

        ' With CheckBox1 checked, steps above 12 drop an octave: of steps 0, 4, 7, 10, 14 and 21
        ' from F at key 5, 14 becomes 2 (key 7) and 21 becomes 9 (key 14).
        Keyboard.CheckBox1.Checked = True
        Keyboard.Button2.PerformClick()
        Assert.Equal({5, 7, 9, 12, 14, 15}, LitMarkers())
    End Sub

    <Fact>
    Public Sub WithNoRootTheChordStartsAtTheFirstKeyAndNoRootIsMarked()
        Keyboard.Show()
        Keyboard.Rootlist1.SelectedItem = "F"
        Keyboard.Button2.PerformClick()
        Keyboard.Rootlist1.SelectedIndex = -1
        ' The F markers must be cleared, and with no root the chord is laid from key 0.
        Keyboard.Button2.PerformClick()
        Assert.Equal({0, 4, 7}, LitMarkers())
    End Sub

    <Fact>
    Public Sub CaptureRestoresTheWindow()
        Keyboard.Show()
        Dim background As Image = Keyboard.BackgroundImage
        Dim captureSize As Size = Keyboard.Button3.Size
        Keyboard.Button3.PerformClick()
        Assert.All(New Control() {Keyboard.Button1, Keyboard.Button2, Keyboard.Button3, Keyboard.CheckBox1, Keyboard.LinkLabel1, Keyboard.Label2}, Sub(shown) Assert.True(shown.Visible))
        Assert.Equal(captureSize, Keyboard.Button3.Size)
        Assert.Equal(FormBorderStyle.FixedSingle, Keyboard.FormBorderStyle)
        Assert.Same(background, Keyboard.BackgroundImage)
    End Sub

    <Fact>
    Public Sub HelpWithoutItsFileIsReported()
        Keyboard.Show()
        Environment.CurrentDirectory = EmptyFolder()
        ' OnLinkClicked is protected, so reflection invokes it to raise LinkClicked for the first
        ' link as a click would.
        Dim click As Reflection.MethodInfo = GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Assert.Equal("Help file not found", TextOfMessageBox(Sub() click.Invoke(Keyboard.LinkLabel1, {New LinkLabelLinkClickedEventArgs(Keyboard.LinkLabel1.Links(0))})))
    End Sub

    <Fact>
    Public Sub RightClickOnTheKeyboardShowsTheVersion()
        Keyboard.Show()
        Dim centre As Point = Keyboard.PictureBox1.PointToScreen(New Point(Keyboard.PictureBox1.Width \ 2, Keyboard.PictureBox1.Height \ 2))
        ' xdotool right-clicks at PictureBox1's screen centre, so a display is needed, and the
        ' loop pumps messages for about 2 seconds until the menu shows.
        Process.Start("xdotool", "mousemove " & centre.X & " " & centre.Y & " click 3").WaitForExit()
        For tries As Integer = 1 To 40
            Application.DoEvents()
            If Keyboard.ContextMenuStrip1.Visible Then Exit For
            Threading.Thread.Sleep(50)
        Next
        Assert.True(Keyboard.ContextMenuStrip1.Visible)
        Assert.StartsWith("v.1.11", Keyboard.ToolStripTextBox1.Text)
    End Sub
End Class
