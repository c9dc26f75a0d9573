<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class a
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(a))
        Me.Label1 = New System.Windows.Forms.Label
        Me.a_cmbx = New System.Windows.Forms.ComboBox
        Me.a_txt = New System.Windows.Forms.TextBox
        Me.b_btn = New System.Windows.Forms.Button
        Me.c_btn = New System.Windows.Forms.Button
        Me.About_btn = New System.Windows.Forms.Button
        Me.Mychord_txt = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(31, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Find:"
        '
        'a_cmbx
        '
        Me.a_cmbx.FormattingEnabled = True
        Me.a_cmbx.Location = New System.Drawing.Point(46, 6)
        Me.a_cmbx.Name = "a_cmbx"
        Me.a_cmbx.Size = New System.Drawing.Size(241, 21)
        Me.a_cmbx.TabIndex = 1
        '
        'a_txt
        '
        Me.a_txt.Location = New System.Drawing.Point(13, 33)
        Me.a_txt.Multiline = True
        Me.a_txt.Name = "a_txt"
        Me.a_txt.ReadOnly = True
        Me.a_txt.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.a_txt.Size = New System.Drawing.Size(274, 86)
        Me.a_txt.TabIndex = 1
        '
        'b_btn
        '
        Me.b_btn.Location = New System.Drawing.Point(13, 125)
        Me.b_btn.Name = "b_btn"
        Me.b_btn.Size = New System.Drawing.Size(75, 23)
        Me.b_btn.TabIndex = 2
        Me.b_btn.Text = "Show Chord"
        Me.b_btn.UseVisualStyleBackColor = True
        '
        'c_btn
        '
        Me.c_btn.Location = New System.Drawing.Point(94, 125)
        Me.c_btn.Name = "c_btn"
        Me.c_btn.Size = New System.Drawing.Size(75, 23)
        Me.c_btn.TabIndex = 3
        Me.c_btn.Text = "Chord List"
        Me.c_btn.UseVisualStyleBackColor = True
        '
        'About_btn
        '
        Me.About_btn.Location = New System.Drawing.Point(212, 125)
        Me.About_btn.Name = "About_btn"
        Me.About_btn.Size = New System.Drawing.Size(75, 23)
        Me.About_btn.TabIndex = 4
        Me.About_btn.Text = "&About"
        Me.About_btn.UseVisualStyleBackColor = True
        '
        'Mychord_txt
        '
        Me.Mychord_txt.Location = New System.Drawing.Point(175, 127)
        Me.Mychord_txt.Name = "Mychord_txt"
        Me.Mychord_txt.Size = New System.Drawing.Size(31, 20)
        Me.Mychord_txt.TabIndex = 5
        '
        'a
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(299, 156)
        Me.Controls.Add(Me.Mychord_txt)
        Me.Controls.Add(Me.About_btn)
        Me.Controls.Add(Me.c_btn)
        Me.Controls.Add(Me.b_btn)
        Me.Controls.Add(Me.a_txt)
        Me.Controls.Add(Me.a_cmbx)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "a"
        Me.Text = "Chord Finder"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents a_cmbx As System.Windows.Forms.ComboBox
    Friend WithEvents a_txt As System.Windows.Forms.TextBox
    Friend WithEvents b_btn As System.Windows.Forms.Button
    Friend WithEvents c_btn As System.Windows.Forms.Button
    Friend WithEvents About_btn As System.Windows.Forms.Button
    Friend WithEvents Mychord_txt As System.Windows.Forms.TextBox

End Class
