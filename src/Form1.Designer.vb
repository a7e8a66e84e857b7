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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.knopExit_b = New System.Windows.Forms.PictureBox()
        Me.knopStop_t = New System.Windows.Forms.TextBox()
        Me.knopSend_t = New System.Windows.Forms.TextBox()
        Me.knopStop_b = New System.Windows.Forms.PictureBox()
        Me.knopSend_b = New System.Windows.Forms.PictureBox()
        CType(Me.knopExit_b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.knopStop_b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.knopSend_b, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'knopExit_b
        '
        Me.knopExit_b.BackColor = System.Drawing.Color.Transparent
        Me.knopExit_b.Image = Global.WindowsApplication3.My.Resources.Resources.knopExit
        Me.knopExit_b.Location = New System.Drawing.Point(384, 9)
        Me.knopExit_b.Name = "knopExit_b"
        Me.knopExit_b.Size = New System.Drawing.Size(50, 17)
        Me.knopExit_b.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.knopExit_b.TabIndex = 1
        Me.knopExit_b.TabStop = False
        '
        'knopStop_t
        '
        Me.knopStop_t.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.knopStop_t.BackColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.knopStop_t.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.knopStop_t.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.knopStop_t.ForeColor = System.Drawing.Color.Gray
        Me.knopStop_t.Location = New System.Drawing.Point(298, 9)
        Me.knopStop_t.Name = "knopStop_t"
        Me.knopStop_t.ReadOnly = True
        Me.knopStop_t.Size = New System.Drawing.Size(80, 27)
        Me.knopStop_t.TabIndex = 3
        Me.knopStop_t.TabStop = False
        Me.knopStop_t.Text = "Cmd"
        Me.knopStop_t.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'knopSend_t
        '
        Me.knopSend_t.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.knopSend_t.BackColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.knopSend_t.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.knopSend_t.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.knopSend_t.ForeColor = System.Drawing.Color.Gray
        Me.knopSend_t.Location = New System.Drawing.Point(262, 9)
        Me.knopSend_t.Name = "knopSend_t"
        Me.knopSend_t.ReadOnly = True
        Me.knopSend_t.Size = New System.Drawing.Size(80, 27)
        Me.knopSend_t.TabIndex = 4
        Me.knopSend_t.TabStop = False
        Me.knopSend_t.Text = "notepad"
        Me.knopSend_t.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'knopStop_b
        '
        Me.knopStop_b.BackColor = System.Drawing.Color.Transparent
        Me.knopStop_b.Image = CType(resources.GetObject("knopStop_b.Image"), System.Drawing.Image)
        Me.knopStop_b.Location = New System.Drawing.Point(302, 9)
        Me.knopStop_b.Name = "knopStop_b"
        Me.knopStop_b.Size = New System.Drawing.Size(50, 27)
        Me.knopStop_b.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.knopStop_b.TabIndex = 2
        Me.knopStop_b.TabStop = False
        '
        'knopSend_b
        '
        Me.knopSend_b.BackColor = System.Drawing.Color.Transparent
        Me.knopSend_b.Image = CType(resources.GetObject("knopSend_b.Image"), System.Drawing.Image)
        Me.knopSend_b.Location = New System.Drawing.Point(266, 9)
        Me.knopSend_b.Name = "knopSend_b"
        Me.knopSend_b.Size = New System.Drawing.Size(50, 27)
        Me.knopSend_b.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.knopSend_b.TabIndex = 0
        Me.knopSend_b.TabStop = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(446, 380)
        Me.Controls.Add(Me.knopExit_b)
        Me.Controls.Add(Me.knopStop_t)
        Me.Controls.Add(Me.knopSend_t)
        Me.Controls.Add(Me.knopStop_b)
        Me.Controls.Add(Me.knopSend_b)
        Me.ForeColor = System.Drawing.Color.Transparent
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Form1"
        Me.Opacity = 0R
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.knopExit_b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.knopStop_b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.knopSend_b, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents knopSend_b As System.Windows.Forms.PictureBox
    Friend WithEvents knopStop_b As System.Windows.Forms.PictureBox
    Friend WithEvents knopExit_b As System.Windows.Forms.PictureBox
    Friend WithEvents knopStop_t As System.Windows.Forms.TextBox
    Friend WithEvents knopSend_t As System.Windows.Forms.TextBox

End Class
