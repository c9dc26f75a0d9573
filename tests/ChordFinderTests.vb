''' <summary>
''' Drives the Chord Finder form through its default instance: each test shows it, clicks its
''' buttons with PerformClick, and checks what it or the windows it opens display. xUnit builds this
''' class anew for each test, and Dispose closes every open form, so each test reads a fresh default
''' instance and no window carries over.
''' </summary>
Public Class ChordFinderTests
    Implements IDisposable

    ' The chords of a.txt.sdf and b.txt.sdf in chord_no order.
    Private Shared ReadOnly ChordNames As String() = {"C", "Cm", "C7", "Cmaj7", "Cm7", "C6", "Cdim", "Caug", "Csus2", "Csus4", "C9", "C13"}

    ' The instance that Module1.conlist fills.
    Private ReadOnly Finder As a = Chords.My.MyProject.Forms.a

    ''' <summary>
    ''' Showing the form runs its load step, which the first test expects to have filled a_cmbx.
    ''' </summary>
    Public Sub New()
        Finder.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAllForms()
    End Sub

    <Fact>
    Public Sub LoadListsTheChordsInChordNoOrder()
        Assert.Equal(ChordNames, Finder.a_cmbx.Items.Cast(Of String)())
        Assert.Equal("Csus4", Finder.Mychord_txt.Text)
        Assert.Empty(Application.OpenForms.OfType(Of Loadingafrm)())
    End Sub

    <Fact>
    Public Sub ShowChordShowsTheNameAndItsInfoAndKeepsItForAnUnknownName()
        Finder.a_cmbx.Text = "Cmaj7"
        Finder.b_btn.PerformClick()
        Assert.Equal("Cmaj7" & vbNewLine & "Notes: C E G B", Finder.a_txt.Text)

        ' H7 is not among the twelve names, so the click must leave the Cmaj7 text in place.
        Finder.a_cmbx.Text = "H7"
        Finder.b_btn.PerformClick()
        Assert.Equal("Cmaj7" & vbNewLine & "Notes: C E G B", Finder.a_txt.Text)
    End Sub

    <Fact>
    Public Sub ChordListShowsEveryChord()
        Finder.c_btn.PerformClick()
        ' Single fails unless exactly one b window is open.
        Dim list As b = Application.OpenForms.OfType(Of b)().Single()
        Assert.Equal(ChordNames, list.b_dgv.Rows.Cast(Of DataGridViewRow)().Select(Function(row) CStr(row.Cells("chord").Value)))
    End Sub

    <Fact>
    Public Sub AboutShowsTheVersion()
        Finder.About_btn.PerformClick()
        Dim about As Aboutfrm = Application.OpenForms.OfType(Of Aboutfrm)().Single()
        Assert.Contains(GetType(a).Assembly.GetName().Version.ToString(), about.Label1.Text)
    End Sub
End Class
