<Global.System.Serializable()> _
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Rootlist1 = New System.Windows.Forms.ComboBox
        Me.Modelist = New System.Windows.Forms.ComboBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Rootlist2 = New System.Windows.Forms.ComboBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox
        Me.SW2 = New System.Windows.Forms.PictureBox
        Me.SW4 = New System.Windows.Forms.PictureBox
        Me.SW5 = New System.Windows.Forms.PictureBox
        Me.SW7 = New System.Windows.Forms.PictureBox
        Me.SW11 = New System.Windows.Forms.PictureBox
        Me.SW12 = New System.Windows.Forms.PictureBox
        Me.SW14 = New System.Windows.Forms.PictureBox
        Me.SW16 = New System.Windows.Forms.PictureBox
        Me.SW17 = New System.Windows.Forms.PictureBox
        Me.SW19 = New System.Windows.Forms.PictureBox
        Me.SW9 = New System.Windows.Forms.PictureBox
        Me.SW21 = New System.Windows.Forms.PictureBox
        Me.SW23 = New System.Windows.Forms.PictureBox
        Me.SW1 = New System.Windows.Forms.PictureBox
        Me.SW3 = New System.Windows.Forms.PictureBox
        Me.SW6 = New System.Windows.Forms.PictureBox
        Me.SW8 = New System.Windows.Forms.PictureBox
        Me.SW10 = New System.Windows.Forms.PictureBox
        Me.SW13 = New System.Windows.Forms.PictureBox
        Me.SW15 = New System.Windows.Forms.PictureBox
        Me.SW18 = New System.Windows.Forms.PictureBox
        Me.SW20 = New System.Windows.Forms.PictureBox
        Me.SW22 = New System.Windows.Forms.PictureBox
        Me.SW0 = New System.Windows.Forms.PictureBox
        Me.Button3 = New System.Windows.Forms.Button
        Me.SW24 = New System.Windows.Forms.PictureBox
        Me.SW25 = New System.Windows.Forms.PictureBox
        Me.SW26 = New System.Windows.Forms.PictureBox
        Me.SW27 = New System.Windows.Forms.PictureBox
        Me.SW28 = New System.Windows.Forms.PictureBox
        Me.SW29 = New System.Windows.Forms.PictureBox
        Me.SW30 = New System.Windows.Forms.PictureBox
        Me.SW31 = New System.Windows.Forms.PictureBox
        Me.SW32 = New System.Windows.Forms.PictureBox
        Me.SW33 = New System.Windows.Forms.PictureBox
        Me.SW34 = New System.Windows.Forms.PictureBox
        Me.SW35 = New System.Windows.Forms.PictureBox
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.SW2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SW4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SW5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SW7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SW11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SW12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SW14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SW16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SW17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SW19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SW9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SW21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SW23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SW1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SW3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SW6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SW8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SW10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SW13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SW15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SW18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SW20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SW22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SW0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SW24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SW25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SW26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SW27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SW28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SW29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SW30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SW31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SW32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SW33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SW34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SW35, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Rootlist1
        '
        Me.Rootlist1.BackColor = System.Drawing.Color.Aquamarine
        Me.Rootlist1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Rootlist1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rootlist1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.Rootlist1.Items.AddRange(New Object() {"C", "Db", "D", "Eb", "E", "F", "Gb", "G", "Ab", "A", "Bb", "B"})
        Me.Rootlist1.Location = New System.Drawing.Point(131, 139)
        Me.Rootlist1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Rootlist1.MaxDropDownItems = 12
        Me.Rootlist1.MaxLength = 2
        Me.Rootlist1.Name = "Rootlist1"
        Me.Rootlist1.Size = New System.Drawing.Size(54, 30)
        Me.Rootlist1.TabIndex = 2
        Me.Rootlist1.TabStop = False
        Me.Rootlist1.Text = "C"
        '
        'Modelist
        '
        Me.Modelist.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Modelist.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Modelist.BackColor = System.Drawing.Color.Aquamarine
        Me.Modelist.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Modelist.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Modelist.Location = New System.Drawing.Point(185, 139)
        Me.Modelist.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Modelist.MaxDropDownItems = 12
        Me.Modelist.MaxLength = 12
        Me.Modelist.Name = "Modelist"
        Me.Modelist.Size = New System.Drawing.Size(146, 30)
        Me.Modelist.TabIndex = 4
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(76, 141)
        Me.Button1.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(54, 30)
        Me.Button1.TabIndex = 6
        Me.Button1.Text = "#  /  b"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Rootlist2
        '
        Me.Rootlist2.BackColor = System.Drawing.Color.Aquamarine
        Me.Rootlist2.CausesValidation = False
        Me.Rootlist2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Rootlist2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rootlist2.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.Rootlist2.Items.AddRange(New Object() {"C", "C#", "D", "D#", "E", "F", "F#", "G", "G#", "A", "A#", "B"})
        Me.Rootlist2.Location = New System.Drawing.Point(131, 139)
        Me.Rootlist2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Rootlist2.MaxDropDownItems = 12
        Me.Rootlist2.MaxLength = 2
        Me.Rootlist2.Name = "Rootlist2"
        Me.Rootlist2.Size = New System.Drawing.Size(54, 30)
        Me.Rootlist2.TabIndex = 7
        Me.Rootlist2.TabStop = False
        Me.Rootlist2.Text = "C"
        Me.Rootlist2.Visible = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.Aqua
        Me.Button2.Location = New System.Drawing.Point(336, 141)
        Me.Button2.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(50, 30)
        Me.Button2.TabIndex = 8
        Me.Button2.Text = "Show"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Label1.CausesValidation = False
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Aqua
        Me.Label1.Location = New System.Drawing.Point(81, 147)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(15, 16)
        Me.Label1.TabIndex = 33
        Me.Label1.Text = "#"
        Me.Label1.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Label2.CausesValidation = False
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Aqua
        Me.Label2.Location = New System.Drawing.Point(110, 147)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(15, 16)
        Me.Label2.TabIndex = 34
        Me.Label2.Text = "b"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.PictureBox1.Location = New System.Drawing.Point(2, 1)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(456, 138)
        Me.PictureBox1.TabIndex = 36
        Me.PictureBox1.TabStop = False
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.AutoSize = False
        Me.ContextMenuStrip1.BackColor = System.Drawing.Color.LightSalmon
        Me.ContextMenuStrip1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ContextMenuStrip1.ImageScalingSize = New System.Drawing.Size(0, 0)
        Me.ContextMenuStrip1.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripTextBox1})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.ShowImageMargin = False
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(172, 26)
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.BackColor = System.Drawing.Color.LightSalmon
        Me.ToolStripTextBox1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(156, 20)
        Me.ToolStripTextBox1.Text = "v.1.11 (09-2009) by ALDEVEL"
        Me.ToolStripTextBox1.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SW2
        '
        Me.SW2.BackColor = System.Drawing.Color.White
        Me.SW2.BackgroundImage = CType(resources.GetObject("SW2.BackgroundImage"), System.Drawing.Image)
        Me.SW2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SW2.InitialImage = Nothing
        Me.SW2.Location = New System.Drawing.Point(29, 113)
        Me.SW2.Margin = New System.Windows.Forms.Padding(0)
        Me.SW2.Name = "SW2"
        Me.SW2.Size = New System.Drawing.Size(12, 12)
        Me.SW2.TabIndex = 38
        Me.SW2.TabStop = False
        Me.SW2.Visible = False
        '
        'SW4
        '
        Me.SW4.BackColor = System.Drawing.Color.White
        Me.SW4.BackgroundImage = CType(resources.GetObject("SW4.BackgroundImage"), System.Drawing.Image)
        Me.SW4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SW4.InitialImage = Nothing
        Me.SW4.Location = New System.Drawing.Point(51, 113)
        Me.SW4.Margin = New System.Windows.Forms.Padding(0)
        Me.SW4.Name = "SW4"
        Me.SW4.Size = New System.Drawing.Size(12, 12)
        Me.SW4.TabIndex = 39
        Me.SW4.TabStop = False
        Me.SW4.Visible = False
        '
        'SW5
        '
        Me.SW5.BackColor = System.Drawing.Color.White
        Me.SW5.BackgroundImage = CType(resources.GetObject("SW5.BackgroundImage"), System.Drawing.Image)
        Me.SW5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SW5.InitialImage = Nothing
        Me.SW5.Location = New System.Drawing.Point(74, 113)
        Me.SW5.Margin = New System.Windows.Forms.Padding(0)
        Me.SW5.Name = "SW5"
        Me.SW5.Size = New System.Drawing.Size(12, 12)
        Me.SW5.TabIndex = 40
        Me.SW5.TabStop = False
        Me.SW5.Visible = False
        '
        'SW7
        '
        Me.SW7.BackColor = System.Drawing.Color.White
        Me.SW7.BackgroundImage = CType(resources.GetObject("SW7.BackgroundImage"), System.Drawing.Image)
        Me.SW7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SW7.InitialImage = Nothing
        Me.SW7.Location = New System.Drawing.Point(94, 113)
        Me.SW7.Margin = New System.Windows.Forms.Padding(0)
        Me.SW7.Name = "SW7"
        Me.SW7.Size = New System.Drawing.Size(12, 12)
        Me.SW7.TabIndex = 41
        Me.SW7.TabStop = False
        Me.SW7.Visible = False
        '
        'SW11
        '
        Me.SW11.BackColor = System.Drawing.Color.White
        Me.SW11.BackgroundImage = CType(resources.GetObject("SW11.BackgroundImage"), System.Drawing.Image)
        Me.SW11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SW11.InitialImage = Nothing
        Me.SW11.Location = New System.Drawing.Point(140, 113)
        Me.SW11.Margin = New System.Windows.Forms.Padding(0)
        Me.SW11.Name = "SW11"
        Me.SW11.Size = New System.Drawing.Size(12, 12)
        Me.SW11.TabIndex = 42
        Me.SW11.TabStop = False
        Me.SW11.Visible = False
        '
        'SW12
        '
        Me.SW12.BackColor = System.Drawing.Color.White
        Me.SW12.BackgroundImage = CType(resources.GetObject("SW12.BackgroundImage"), System.Drawing.Image)
        Me.SW12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SW12.InitialImage = Nothing
        Me.SW12.Location = New System.Drawing.Point(160, 113)
        Me.SW12.Margin = New System.Windows.Forms.Padding(0)
        Me.SW12.Name = "SW12"
        Me.SW12.Size = New System.Drawing.Size(12, 12)
        Me.SW12.TabIndex = 43
        Me.SW12.TabStop = False
        Me.SW12.Visible = False
        '
        'SW14
        '
        Me.SW14.BackColor = System.Drawing.Color.White
        Me.SW14.BackgroundImage = CType(resources.GetObject("SW14.BackgroundImage"), System.Drawing.Image)
        Me.SW14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SW14.InitialImage = Nothing
        Me.SW14.Location = New System.Drawing.Point(182, 113)
        Me.SW14.Margin = New System.Windows.Forms.Padding(0)
        Me.SW14.Name = "SW14"
        Me.SW14.Size = New System.Drawing.Size(12, 12)
        Me.SW14.TabIndex = 44
        Me.SW14.TabStop = False
        Me.SW14.Visible = False
        '
        'SW16
        '
        Me.SW16.BackColor = System.Drawing.Color.White
        Me.SW16.BackgroundImage = CType(resources.GetObject("SW16.BackgroundImage"), System.Drawing.Image)
        Me.SW16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SW16.InitialImage = Nothing
        Me.SW16.Location = New System.Drawing.Point(204, 113)
        Me.SW16.Margin = New System.Windows.Forms.Padding(0)
        Me.SW16.Name = "SW16"
        Me.SW16.Size = New System.Drawing.Size(12, 12)
        Me.SW16.TabIndex = 45
        Me.SW16.TabStop = False
        Me.SW16.Visible = False
        '
        'SW17
        '
        Me.SW17.BackColor = System.Drawing.Color.White
        Me.SW17.BackgroundImage = CType(resources.GetObject("SW17.BackgroundImage"), System.Drawing.Image)
        Me.SW17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SW17.InitialImage = Nothing
        Me.SW17.Location = New System.Drawing.Point(226, 113)
        Me.SW17.Margin = New System.Windows.Forms.Padding(0)
        Me.SW17.Name = "SW17"
        Me.SW17.Size = New System.Drawing.Size(12, 12)
        Me.SW17.TabIndex = 46
        Me.SW17.TabStop = False
        Me.SW17.Visible = False
        '
        'SW19
        '
        Me.SW19.BackColor = System.Drawing.Color.White
        Me.SW19.BackgroundImage = CType(resources.GetObject("SW19.BackgroundImage"), System.Drawing.Image)
        Me.SW19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SW19.InitialImage = Nothing
        Me.SW19.Location = New System.Drawing.Point(248, 113)
        Me.SW19.Margin = New System.Windows.Forms.Padding(0)
        Me.SW19.Name = "SW19"
        Me.SW19.Size = New System.Drawing.Size(12, 12)
        Me.SW19.TabIndex = 47
        Me.SW19.TabStop = False
        Me.SW19.Visible = False
        '
        'SW9
        '
        Me.SW9.BackColor = System.Drawing.Color.White
        Me.SW9.BackgroundImage = CType(resources.GetObject("SW9.BackgroundImage"), System.Drawing.Image)
        Me.SW9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SW9.InitialImage = Nothing
        Me.SW9.Location = New System.Drawing.Point(116, 113)
        Me.SW9.Margin = New System.Windows.Forms.Padding(0)
        Me.SW9.Name = "SW9"
        Me.SW9.Size = New System.Drawing.Size(12, 12)
        Me.SW9.TabIndex = 48
        Me.SW9.TabStop = False
        Me.SW9.Visible = False
        '
        'SW21
        '
        Me.SW21.BackColor = System.Drawing.Color.White
        Me.SW21.BackgroundImage = CType(resources.GetObject("SW21.BackgroundImage"), System.Drawing.Image)
        Me.SW21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SW21.InitialImage = Nothing
        Me.SW21.Location = New System.Drawing.Point(269, 113)
        Me.SW21.Margin = New System.Windows.Forms.Padding(0)
        Me.SW21.Name = "SW21"
        Me.SW21.Size = New System.Drawing.Size(12, 12)
        Me.SW21.TabIndex = 49
        Me.SW21.TabStop = False
        Me.SW21.Visible = False
        '
        'SW23
        '
        Me.SW23.BackColor = System.Drawing.Color.White
        Me.SW23.BackgroundImage = CType(resources.GetObject("SW23.BackgroundImage"), System.Drawing.Image)
        Me.SW23.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SW23.InitialImage = Nothing
        Me.SW23.Location = New System.Drawing.Point(291, 113)
        Me.SW23.Margin = New System.Windows.Forms.Padding(0)
        Me.SW23.Name = "SW23"
        Me.SW23.Size = New System.Drawing.Size(12, 12)
        Me.SW23.TabIndex = 50
        Me.SW23.TabStop = False
        Me.SW23.Visible = False
        '
        'SW1
        '
        Me.SW1.BackColor = System.Drawing.Color.Black
        Me.SW1.BackgroundImage = CType(resources.GetObject("SW1.BackgroundImage"), System.Drawing.Image)
        Me.SW1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SW1.InitialImage = Nothing
        Me.SW1.Location = New System.Drawing.Point(15, 74)
        Me.SW1.Margin = New System.Windows.Forms.Padding(0)
        Me.SW1.Name = "SW1"
        Me.SW1.Size = New System.Drawing.Size(12, 12)
        Me.SW1.TabIndex = 51
        Me.SW1.TabStop = False
        Me.SW1.Visible = False
        '
        'SW3
        '
        Me.SW3.BackColor = System.Drawing.Color.Black
        Me.SW3.BackgroundImage = CType(resources.GetObject("SW3.BackgroundImage"), System.Drawing.Image)
        Me.SW3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SW3.InitialImage = Nothing
        Me.SW3.Location = New System.Drawing.Point(43, 74)
        Me.SW3.Margin = New System.Windows.Forms.Padding(0)
        Me.SW3.Name = "SW3"
        Me.SW3.Size = New System.Drawing.Size(12, 12)
        Me.SW3.TabIndex = 52
        Me.SW3.TabStop = False
        Me.SW3.Visible = False
        '
        'SW6
        '
        Me.SW6.BackColor = System.Drawing.Color.Black
        Me.SW6.BackgroundImage = CType(resources.GetObject("SW6.BackgroundImage"), System.Drawing.Image)
        Me.SW6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SW6.InitialImage = Nothing
        Me.SW6.Location = New System.Drawing.Point(80, 74)
        Me.SW6.Margin = New System.Windows.Forms.Padding(0)
        Me.SW6.Name = "SW6"
        Me.SW6.Size = New System.Drawing.Size(12, 12)
        Me.SW6.TabIndex = 53
        Me.SW6.TabStop = False
        Me.SW6.Visible = False
        '
        'SW8
        '
        Me.SW8.BackColor = System.Drawing.Color.Black
        Me.SW8.BackgroundImage = CType(resources.GetObject("SW8.BackgroundImage"), System.Drawing.Image)
        Me.SW8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SW8.InitialImage = Nothing
        Me.SW8.Location = New System.Drawing.Point(106, 74)
        Me.SW8.Margin = New System.Windows.Forms.Padding(0)
        Me.SW8.Name = "SW8"
        Me.SW8.Size = New System.Drawing.Size(12, 12)
        Me.SW8.TabIndex = 54
        Me.SW8.TabStop = False
        Me.SW8.Visible = False
        '
        'SW10
        '
        Me.SW10.BackColor = System.Drawing.Color.Black
        Me.SW10.BackgroundImage = CType(resources.GetObject("SW10.BackgroundImage"), System.Drawing.Image)
        Me.SW10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SW10.InitialImage = Nothing
        Me.SW10.Location = New System.Drawing.Point(131, 74)
        Me.SW10.Margin = New System.Windows.Forms.Padding(0)
        Me.SW10.Name = "SW10"
        Me.SW10.Size = New System.Drawing.Size(12, 12)
        Me.SW10.TabIndex = 55
        Me.SW10.TabStop = False
        Me.SW10.Visible = False
        '
        'SW13
        '
        Me.SW13.BackColor = System.Drawing.Color.Black
        Me.SW13.BackgroundImage = CType(resources.GetObject("SW13.BackgroundImage"), System.Drawing.Image)
        Me.SW13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SW13.InitialImage = Nothing
        Me.SW13.Location = New System.Drawing.Point(168, 74)
        Me.SW13.Margin = New System.Windows.Forms.Padding(0)
        Me.SW13.Name = "SW13"
        Me.SW13.Size = New System.Drawing.Size(12, 12)
        Me.SW13.TabIndex = 56
        Me.SW13.TabStop = False
        Me.SW13.Visible = False
        '
        'SW15
        '
        Me.SW15.BackColor = System.Drawing.Color.Black
        Me.SW15.BackgroundImage = CType(resources.GetObject("SW15.BackgroundImage"), System.Drawing.Image)
        Me.SW15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SW15.InitialImage = Nothing
        Me.SW15.Location = New System.Drawing.Point(196, 74)
        Me.SW15.Margin = New System.Windows.Forms.Padding(0)
        Me.SW15.Name = "SW15"
        Me.SW15.Size = New System.Drawing.Size(12, 12)
        Me.SW15.TabIndex = 57
        Me.SW15.TabStop = False
        Me.SW15.Visible = False
        '
        'SW18
        '
        Me.SW18.BackColor = System.Drawing.Color.Black
        Me.SW18.BackgroundImage = CType(resources.GetObject("SW18.BackgroundImage"), System.Drawing.Image)
        Me.SW18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SW18.InitialImage = Nothing
        Me.SW18.Location = New System.Drawing.Point(234, 74)
        Me.SW18.Margin = New System.Windows.Forms.Padding(0)
        Me.SW18.Name = "SW18"
        Me.SW18.Size = New System.Drawing.Size(12, 12)
        Me.SW18.TabIndex = 58
        Me.SW18.TabStop = False
        Me.SW18.Visible = False
        '
        'SW20
        '
        Me.SW20.BackColor = System.Drawing.Color.Black
        Me.SW20.BackgroundImage = CType(resources.GetObject("SW20.BackgroundImage"), System.Drawing.Image)
        Me.SW20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SW20.InitialImage = Nothing
        Me.SW20.Location = New System.Drawing.Point(259, 74)
        Me.SW20.Margin = New System.Windows.Forms.Padding(0)
        Me.SW20.Name = "SW20"
        Me.SW20.Size = New System.Drawing.Size(12, 12)
        Me.SW20.TabIndex = 59
        Me.SW20.TabStop = False
        Me.SW20.Visible = False
        '
        'SW22
        '
        Me.SW22.BackColor = System.Drawing.Color.Black
        Me.SW22.BackgroundImage = CType(resources.GetObject("SW22.BackgroundImage"), System.Drawing.Image)
        Me.SW22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SW22.InitialImage = Nothing
        Me.SW22.Location = New System.Drawing.Point(284, 74)
        Me.SW22.Margin = New System.Windows.Forms.Padding(0)
        Me.SW22.Name = "SW22"
        Me.SW22.Size = New System.Drawing.Size(12, 12)
        Me.SW22.TabIndex = 60
        Me.SW22.TabStop = False
        Me.SW22.Visible = False
        '
        'SW0
        '
        Me.SW0.BackColor = System.Drawing.Color.White
        Me.SW0.BackgroundImage = CType(resources.GetObject("SW0.BackgroundImage"), System.Drawing.Image)
        Me.SW0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SW0.InitialImage = Nothing
        Me.SW0.Location = New System.Drawing.Point(7, 113)
        Me.SW0.Margin = New System.Windows.Forms.Padding(0)
        Me.SW0.Name = "SW0"
        Me.SW0.Size = New System.Drawing.Size(12, 12)
        Me.SW0.TabIndex = 37
        Me.SW0.TabStop = False
        Me.SW0.Visible = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Button3.CausesValidation = False
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.Aqua
        Me.Button3.Location = New System.Drawing.Point(6, 141)
        Me.Button3.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(66, 30)
        Me.Button3.TabIndex = 61
        Me.Button3.Text = "Capture"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'SW24
        '
        Me.SW24.BackColor = System.Drawing.Color.White
        Me.SW24.BackgroundImage = CType(resources.GetObject("SW24.BackgroundImage"), System.Drawing.Image)
        Me.SW24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SW24.InitialImage = Nothing
        Me.SW24.Location = New System.Drawing.Point(314, 113)
        Me.SW24.Margin = New System.Windows.Forms.Padding(0)
        Me.SW24.Name = "SW24"
        Me.SW24.Size = New System.Drawing.Size(12, 12)
        Me.SW24.TabIndex = 62
        Me.SW24.TabStop = False
        Me.SW24.Visible = False
        '
        'SW25
        '
        Me.SW25.BackColor = System.Drawing.Color.Black
        Me.SW25.BackgroundImage = CType(resources.GetObject("SW25.BackgroundImage"), System.Drawing.Image)
        Me.SW25.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SW25.InitialImage = Nothing
        Me.SW25.Location = New System.Drawing.Point(321, 74)
        Me.SW25.Margin = New System.Windows.Forms.Padding(0)
        Me.SW25.Name = "SW25"
        Me.SW25.Size = New System.Drawing.Size(12, 12)
        Me.SW25.TabIndex = 63
        Me.SW25.TabStop = False
        Me.SW25.Visible = False
        '
        'SW26
        '
        Me.SW26.BackColor = System.Drawing.Color.White
        Me.SW26.BackgroundImage = CType(resources.GetObject("SW26.BackgroundImage"), System.Drawing.Image)
        Me.SW26.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SW26.InitialImage = Nothing
        Me.SW26.Location = New System.Drawing.Point(334, 113)
        Me.SW26.Margin = New System.Windows.Forms.Padding(0)
        Me.SW26.Name = "SW26"
        Me.SW26.Size = New System.Drawing.Size(12, 12)
        Me.SW26.TabIndex = 64
        Me.SW26.TabStop = False
        Me.SW26.Visible = False
        '
        'SW27
        '
        Me.SW27.BackColor = System.Drawing.Color.Black
        Me.SW27.BackgroundImage = CType(resources.GetObject("SW27.BackgroundImage"), System.Drawing.Image)
        Me.SW27.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SW27.InitialImage = Nothing
        Me.SW27.Location = New System.Drawing.Point(349, 74)
        Me.SW27.Margin = New System.Windows.Forms.Padding(0)
        Me.SW27.Name = "SW27"
        Me.SW27.Size = New System.Drawing.Size(12, 12)
        Me.SW27.TabIndex = 65
        Me.SW27.TabStop = False
        Me.SW27.Visible = False
        '
        'SW28
        '
        Me.SW28.BackColor = System.Drawing.Color.White
        Me.SW28.BackgroundImage = CType(resources.GetObject("SW28.BackgroundImage"), System.Drawing.Image)
        Me.SW28.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SW28.InitialImage = Nothing
        Me.SW28.Location = New System.Drawing.Point(357, 113)
        Me.SW28.Margin = New System.Windows.Forms.Padding(0)
        Me.SW28.Name = "SW28"
        Me.SW28.Size = New System.Drawing.Size(12, 12)
        Me.SW28.TabIndex = 66
        Me.SW28.TabStop = False
        Me.SW28.Visible = False
        '
        'SW29
        '
        Me.SW29.BackColor = System.Drawing.Color.White
        Me.SW29.BackgroundImage = CType(resources.GetObject("SW29.BackgroundImage"), System.Drawing.Image)
        Me.SW29.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SW29.InitialImage = Nothing
        Me.SW29.Location = New System.Drawing.Point(380, 113)
        Me.SW29.Margin = New System.Windows.Forms.Padding(0)
        Me.SW29.Name = "SW29"
        Me.SW29.Size = New System.Drawing.Size(12, 12)
        Me.SW29.TabIndex = 67
        Me.SW29.TabStop = False
        Me.SW29.Visible = False
        '
        'SW30
        '
        Me.SW30.BackColor = System.Drawing.Color.Black
        Me.SW30.BackgroundImage = CType(resources.GetObject("SW30.BackgroundImage"), System.Drawing.Image)
        Me.SW30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SW30.InitialImage = Nothing
        Me.SW30.Location = New System.Drawing.Point(386, 74)
        Me.SW30.Margin = New System.Windows.Forms.Padding(0)
        Me.SW30.Name = "SW30"
        Me.SW30.Size = New System.Drawing.Size(12, 12)
        Me.SW30.TabIndex = 68
        Me.SW30.TabStop = False
        Me.SW30.Visible = False
        '
        'SW31
        '
        Me.SW31.BackColor = System.Drawing.Color.White
        Me.SW31.BackgroundImage = CType(resources.GetObject("SW31.BackgroundImage"), System.Drawing.Image)
        Me.SW31.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SW31.InitialImage = Nothing
        Me.SW31.Location = New System.Drawing.Point(400, 113)
        Me.SW31.Margin = New System.Windows.Forms.Padding(0)
        Me.SW31.Name = "SW31"
        Me.SW31.Size = New System.Drawing.Size(12, 12)
        Me.SW31.TabIndex = 69
        Me.SW31.TabStop = False
        Me.SW31.Visible = False
        '
        'SW32
        '
        Me.SW32.BackColor = System.Drawing.Color.Black
        Me.SW32.BackgroundImage = CType(resources.GetObject("SW32.BackgroundImage"), System.Drawing.Image)
        Me.SW32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SW32.InitialImage = Nothing
        Me.SW32.Location = New System.Drawing.Point(411, 74)
        Me.SW32.Margin = New System.Windows.Forms.Padding(0)
        Me.SW32.Name = "SW32"
        Me.SW32.Size = New System.Drawing.Size(12, 12)
        Me.SW32.TabIndex = 70
        Me.SW32.TabStop = False
        Me.SW32.Visible = False
        '
        'SW33
        '
        Me.SW33.BackColor = System.Drawing.Color.White
        Me.SW33.BackgroundImage = CType(resources.GetObject("SW33.BackgroundImage"), System.Drawing.Image)
        Me.SW33.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SW33.InitialImage = Nothing
        Me.SW33.Location = New System.Drawing.Point(422, 113)
        Me.SW33.Margin = New System.Windows.Forms.Padding(0)
        Me.SW33.Name = "SW33"
        Me.SW33.Size = New System.Drawing.Size(12, 12)
        Me.SW33.TabIndex = 71
        Me.SW33.TabStop = False
        Me.SW33.Visible = False
        '
        'SW34
        '
        Me.SW34.BackColor = System.Drawing.Color.Black
        Me.SW34.BackgroundImage = CType(resources.GetObject("SW34.BackgroundImage"), System.Drawing.Image)
        Me.SW34.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SW34.InitialImage = Nothing
        Me.SW34.Location = New System.Drawing.Point(437, 74)
        Me.SW34.Margin = New System.Windows.Forms.Padding(0)
        Me.SW34.Name = "SW34"
        Me.SW34.Size = New System.Drawing.Size(12, 12)
        Me.SW34.TabIndex = 72
        Me.SW34.TabStop = False
        Me.SW34.Visible = False
        '
        'SW35
        '
        Me.SW35.BackColor = System.Drawing.Color.White
        Me.SW35.BackgroundImage = CType(resources.GetObject("SW35.BackgroundImage"), System.Drawing.Image)
        Me.SW35.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SW35.InitialImage = Nothing
        Me.SW35.Location = New System.Drawing.Point(442, 113)
        Me.SW35.Margin = New System.Windows.Forms.Padding(0)
        Me.SW35.Name = "SW35"
        Me.SW35.Size = New System.Drawing.Size(12, 12)
        Me.SW35.TabIndex = 73
        Me.SW35.TabStop = False
        Me.SW35.Visible = False
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.CheckBox1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1.ForeColor = System.Drawing.Color.Aqua
        Me.CheckBox1.Location = New System.Drawing.Point(389, 139)
        Me.CheckBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(68, 18)
        Me.CheckBox1.TabIndex = 74
        Me.CheckBox1.Text = "Foldover"
        Me.CheckBox1.UseVisualStyleBackColor = False
        '
        'LinkLabel1
        '
        Me.LinkLabel1.ActiveLinkColor = System.Drawing.Color.Aqua
        Me.LinkLabel1.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.LinkLabel1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel1.ForeColor = System.Drawing.Color.Aqua
        Me.LinkLabel1.LinkColor = System.Drawing.Color.Aqua
        Me.LinkLabel1.Location = New System.Drawing.Point(389, 153)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(68, 18)
        Me.LinkLabel1.TabIndex = 75
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Help"
        Me.LinkLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LinkLabel1.VisitedLinkColor = System.Drawing.Color.Aqua
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(460, 173)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.SW35)
        Me.Controls.Add(Me.SW34)
        Me.Controls.Add(Me.SW33)
        Me.Controls.Add(Me.SW32)
        Me.Controls.Add(Me.SW31)
        Me.Controls.Add(Me.SW30)
        Me.Controls.Add(Me.SW29)
        Me.Controls.Add(Me.SW28)
        Me.Controls.Add(Me.SW27)
        Me.Controls.Add(Me.SW26)
        Me.Controls.Add(Me.SW25)
        Me.Controls.Add(Me.SW24)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.SW22)
        Me.Controls.Add(Me.SW20)
        Me.Controls.Add(Me.SW18)
        Me.Controls.Add(Me.SW15)
        Me.Controls.Add(Me.SW13)
        Me.Controls.Add(Me.SW10)
        Me.Controls.Add(Me.SW8)
        Me.Controls.Add(Me.SW6)
        Me.Controls.Add(Me.SW3)
        Me.Controls.Add(Me.SW1)
        Me.Controls.Add(Me.SW23)
        Me.Controls.Add(Me.SW21)
        Me.Controls.Add(Me.SW9)
        Me.Controls.Add(Me.SW19)
        Me.Controls.Add(Me.SW17)
        Me.Controls.Add(Me.SW16)
        Me.Controls.Add(Me.SW14)
        Me.Controls.Add(Me.SW12)
        Me.Controls.Add(Me.SW11)
        Me.Controls.Add(Me.SW7)
        Me.Controls.Add(Me.SW5)
        Me.Controls.Add(Me.SW4)
        Me.Controls.Add(Me.SW2)
        Me.Controls.Add(Me.SW0)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Rootlist2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Modelist)
        Me.Controls.Add(Me.Rootlist1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Chords!"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ContextMenuStrip1.PerformLayout()
        CType(Me.SW2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SW4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SW5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SW7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SW11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SW12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SW14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SW16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SW17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SW19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SW9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SW21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SW23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SW1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SW3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SW6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SW8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SW10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SW13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SW15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SW18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SW20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SW22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SW0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SW24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SW25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SW26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SW27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SW28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SW29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SW30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SW31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SW32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SW33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SW34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SW35, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Rootlist1 As System.Windows.Forms.ComboBox
    Friend WithEvents Modelist As System.Windows.Forms.ComboBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Rootlist2 As System.Windows.Forms.ComboBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents SW2 As System.Windows.Forms.PictureBox
    Friend WithEvents SW4 As System.Windows.Forms.PictureBox
    Friend WithEvents SW5 As System.Windows.Forms.PictureBox
    Friend WithEvents SW7 As System.Windows.Forms.PictureBox
    Friend WithEvents SW11 As System.Windows.Forms.PictureBox
    Friend WithEvents SW12 As System.Windows.Forms.PictureBox
    Friend WithEvents SW14 As System.Windows.Forms.PictureBox
    Friend WithEvents SW16 As System.Windows.Forms.PictureBox
    Friend WithEvents SW17 As System.Windows.Forms.PictureBox
    Friend WithEvents SW19 As System.Windows.Forms.PictureBox
    Friend WithEvents SW9 As System.Windows.Forms.PictureBox
    Friend WithEvents SW21 As System.Windows.Forms.PictureBox
    Friend WithEvents SW23 As System.Windows.Forms.PictureBox
    Friend WithEvents SW1 As System.Windows.Forms.PictureBox
    Friend WithEvents SW3 As System.Windows.Forms.PictureBox
    Friend WithEvents SW6 As System.Windows.Forms.PictureBox
    Friend WithEvents SW8 As System.Windows.Forms.PictureBox
    Friend WithEvents SW10 As System.Windows.Forms.PictureBox
    Friend WithEvents SW13 As System.Windows.Forms.PictureBox
    Friend WithEvents SW15 As System.Windows.Forms.PictureBox
    Friend WithEvents SW18 As System.Windows.Forms.PictureBox
    Friend WithEvents SW20 As System.Windows.Forms.PictureBox
    Friend WithEvents SW22 As System.Windows.Forms.PictureBox
    Friend WithEvents SW0 As System.Windows.Forms.PictureBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents SW24 As System.Windows.Forms.PictureBox
    Friend WithEvents SW25 As System.Windows.Forms.PictureBox
    Friend WithEvents SW26 As System.Windows.Forms.PictureBox
    Friend WithEvents SW27 As System.Windows.Forms.PictureBox
    Friend WithEvents SW28 As System.Windows.Forms.PictureBox
    Friend WithEvents SW29 As System.Windows.Forms.PictureBox
    Friend WithEvents SW30 As System.Windows.Forms.PictureBox
    Friend WithEvents SW31 As System.Windows.Forms.PictureBox
    Friend WithEvents SW32 As System.Windows.Forms.PictureBox
    Friend WithEvents SW33 As System.Windows.Forms.PictureBox
    Friend WithEvents SW34 As System.Windows.Forms.PictureBox
    Friend WithEvents SW35 As System.Windows.Forms.PictureBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel

End Class
