<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class b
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
        Me.b_dgv = New System.Windows.Forms.DataGridView
        CType(Me.b_dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'b_dgv
        '
        Me.b_dgv.AllowUserToAddRows = False
        Me.b_dgv.AllowUserToDeleteRows = False
        Me.b_dgv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.b_dgv.Location = New System.Drawing.Point(0, 0)
        Me.b_dgv.Name = "b_dgv"
        Me.b_dgv.ReadOnly = True
        Me.b_dgv.Size = New System.Drawing.Size(384, 262)
        Me.b_dgv.TabIndex = 0
        '
        'b
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(384, 262)
        Me.Controls.Add(Me.b_dgv)
        Me.Name = "b"
        Me.Text = "Chord List"
        CType(Me.b_dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents b_dgv As System.Windows.Forms.DataGridView

End Class
