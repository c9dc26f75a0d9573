''' <summary>
''' Loads chord definitions from Chords.ini in the working directory and shows a chord by making
''' picture boxes visible. On load, Readini fills the parallel modus and Chord arrays and lists each
''' mode in Modelist, so a list index equals an array index. Button2 takes the root from whichever
''' root list is showing and the mode from Modelist. It hides all 36 boxes, shows the root box and
''' then one box for each number in that mode's chord string. Button1 swaps the two root lists,
''' Button3 hides the controls for a window screenshot, and the link opens a PDF.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Entry i holds the text after the first "=" of the i-th non-empty ini line, and modus(i)
    ''' holds the text before it; more than 1001 entries throws and ends in the generic message.
    ''' </summary>
    Dim Chord(1000) As String
    Dim modus(1000) As String

    Public Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call Readini()


    End Sub
    Public Sub Readini()
        Dim Pfad As String
        Dim im_Pfad As String = Environment.CurrentDirectory
        Dim Line As String
        Dim datei As System.IO.StreamReader
        Dim datflow As System.IO.FileStream = Nothing
        Dim fov As Integer
        Dim forx As Integer
        Try
            Pfad = im_Pfad & "\Chords.ini"
            datflow = New System.IO.FileStream(Pfad, IO.FileMode.Open, IO.FileAccess.Read)
            datei = New System.IO.StreamReader(datflow)
            datei.BaseStream.Seek(0, System.IO.SeekOrigin.Begin)
            fov = 0
            forx = 0
            Do While datei.Peek() > -1
                Line = datei.ReadLine()
                ' The section header is turned into an empty line so that it is skipped along with
                ' blank lines.
                If Line = "[Chords]" Then Line = ""
                If Line <> "" Then
                    ' A line without "=" makes IndexOf return -1, so Remove throws and the generic
                    ' message is shown.
                    modus(fov) = Line.Remove(Line.IndexOf("="), Line.Length - Line.IndexOf("="))
                    Chord(fov) = Line.Substring(Line.IndexOf("=") + 1)
                    fov = fov + 1
                End If
            Loop
            datei.Close()
            ' Items get a trailing space, but they keep the array order that Button2 relies on
            ' through SelectedIndex.
            For forx = 0 To fov - 1
                Modelist.Items.Add(modus(forx) & " ")
                Modelist.AutoCompleteCustomSource.Add(modus(forx) & " ")
            Next forx
        Catch e As IO.FileNotFoundException
            MsgBox("'Chords.ini' not found")
        Catch e As Exception
            MsgBox("'Chords.ini' could not be read")
        Finally
            ' This closes the stream again after a successful read and closes it for the first
            ' time when an exception was thrown.
            If datflow IsNot Nothing Then datflow.Close()
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Rootlist1.Visible = True Then
            Rootlist1.Visible = False
            ' The selected root carries over, so switching lists keeps the same root; Label1 is
            ' paired with Rootlist2.
            Rootlist2.SelectedIndex = Rootlist1.SelectedIndex
            Rootlist2.Visible = True
            Label1.Visible = True
            Label2.Visible = False
        Else
            Rootlist1.SelectedIndex = Rootlist2.SelectedIndex
            Rootlist1.Visible = True
            Rootlist2.Visible = False
            Label1.Visible = False
            Label2.Visible = True
        End If
    End Sub

    Private Sub Modelist_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Modelist.SelectedIndexChanged

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim maxi As Integer
        Dim rootx As Integer
        Dim modex As Integer
        Dim cut As Integer
        Dim fory As Integer
        Dim midy As Integer

        If Rootlist1.Visible = True Then
            rootx = Rootlist1.SelectedIndex
        Else
            rootx = Rootlist2.SelectedIndex
        End If

        modex = Modelist.SelectedIndex
        ' With no mode selected, the first ini entry is used.
        If modex = -1 Then modex = 0

        Dim Probe As String
        Dim SW(36) As PictureBox
        Dim dir As Integer = 0
        Dim nextdir As Integer = 1


        SW(0) = SW0
        SW(1) = SW1
        SW(2) = SW2
        SW(3) = SW3
        SW(4) = SW4
        SW(5) = SW5
        SW(6) = SW6
        SW(7) = SW7
        SW(8) = SW8
        SW(9) = SW9
        SW(10) = SW10
        SW(11) = SW11
        SW(12) = SW12
        SW(13) = SW13
        SW(14) = SW14
        SW(15) = SW15
        SW(16) = SW16
        SW(17) = SW17
        SW(18) = SW18
        SW(19) = SW19
        SW(20) = SW20
        SW(21) = SW21
        SW(22) = SW22
        SW(23) = SW23
        SW(24) = SW24
        SW(25) = SW25
        SW(26) = SW26
        SW(27) = SW27
        SW(28) = SW28
        SW(29) = SW29
        SW(30) = SW30
        SW(31) = SW31
        SW(32) = SW32
        SW(33) = SW33
        SW(34) = SW34
        SW(35) = SW35


        For fory = 0 To 35
            SW(fory).Visible = False
        Next fory

        Dim swstart As Integer
        ' Only roots 0 to 11 light a box; with no selection (-1), swstart stays 0 and no root box
        ' is shown.
        For fory = 0 To 11
            If rootx = fory Then
                SW(fory).Visible = True
                swstart = fory
            End If
        Next fory

        Probe = Chord(modex)
        ' Splitting on "-" gives one more piece than there are dashes, so maxi counts the segments
        ' that have a dash on both sides: "-1-5-8-" has 4 dashes, so maxi is 3.
        maxi = UBound(Split(Probe, "-")) - 1

        Dim x As Integer

        For midy = 1 To maxi
            ' Trace of "-1-5-8-": first dir=1, nextdir=2, cut=1, Mid gives "1", so x=0; next dir=3
            ' gives "5", so x=4. The numbers are 1-based offsets from the root box.
            dir = InStr(nextdir, Probe, "-")
            nextdir = InStr(dir + 1, Probe, "-") - 1
            cut = nextdir - dir
            x = Val(Mid(Probe, dir + 1, cut)) - 1
            'Check Foldover
            If CheckBox1.Checked = True Then
                Dim Dummy As Integer
                ' Offsets above 12 wrap into swstart..swstart+11: with swstart 10 and x 14, 24 Mod
                ' 12 is 0, which is below 10, so box 12 is shown.
                If x > 12 Then
                    Dummy = (x + swstart) Mod 12
                    If (Dummy < swstart) Then Dummy = Dummy + 12
                    SW(Dummy).Visible = True
                Else
                    SW(x + swstart).Visible = True
                End If
            ElseIf CheckBox1.Checked = False Then
                ' Without foldover, x+swstart must stay within 0..35, or the array access throws.
                SW(x + swstart).Visible = True
            End If
        Next midy
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.FormBorderStyle = FormBorderStyle.None
        Dim bg As Image
        bg = Me.BackgroundImage
        Me.BackgroundImage = Nothing
        ' The size is saved so the button can be shrunk to nothing and restored after the capture.
        Dim btnsize As Size = Button3.Size

        Button1.Visible = False
        Button2.Visible = False
        Button3.Height = 0
        Button3.Width = 0
        CheckBox1.Visible = False
        LinkLabel1.Visible = False
        If Label1.Visible = True Then Label1.Visible = False
        If Label2.Visible = True Then Label2.Visible = False

        ' The window repaints without the controls before Alt+PrintScreen copies it.
        Me.Refresh()
        System.Threading.Thread.Sleep(50)

        SendKeys.SendWait("%{PRTSC}")

        Button1.Visible = True
        Button2.Visible = True
        Button3.Height = btnsize.Height
        Button3.Width = btnsize.Width
        CheckBox1.Visible = True
        LinkLabel1.Visible = True
        ' The labels are restored in the same pairing Button1 uses: Rootlist1 showing means Label2
        ' is shown.
        If Rootlist1.Visible = True Then
            Label2.Visible = True
            Label1.Visible = False
        Else
            Label2.Visible = False
            Label1.Visible = True
        End If
        Me.BackgroundImage = bg
        Me.FormBorderStyle = FormBorderStyle.FixedSingle
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Dim im_Pfad As String = Environment.CurrentDirectory
        Try
            ' The file is opened by its shell association, and any failure shows the same message.
            System.Diagnostics.Process.Start(im_Pfad & "\Chords!" & ".pdf")
        Catch ex As Exception
            MsgBox("Help file not found")
        End Try
    End Sub
End Class
