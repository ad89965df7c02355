<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormRechteckMitMausZiehen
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
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.AuswahlToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RechteckInFormToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RechteckInPicBoxToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LinieFormToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LiniePicToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.LinieInFormToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LinieInPicToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuStrip1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AuswahlToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(342, 24)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'AuswahlToolStripMenuItem
        '
        Me.AuswahlToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RechteckInFormToolStripMenuItem, Me.RechteckInPicBoxToolStripMenuItem, Me.LinieFormToolStripMenuItem, Me.LiniePicToolStripMenuItem, Me.LinieInFormToolStripMenuItem, Me.LinieInPicToolStripMenuItem})
        Me.AuswahlToolStripMenuItem.Name = "AuswahlToolStripMenuItem"
        Me.AuswahlToolStripMenuItem.Size = New System.Drawing.Size(59, 20)
        Me.AuswahlToolStripMenuItem.Text = "Auswahl"
        '
        'RechteckInFormToolStripMenuItem
        '
        Me.RechteckInFormToolStripMenuItem.Name = "RechteckInFormToolStripMenuItem"
        Me.RechteckInFormToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.RechteckInFormToolStripMenuItem.Text = "RechteckInForm"
        '
        'RechteckInPicBoxToolStripMenuItem
        '
        Me.RechteckInPicBoxToolStripMenuItem.Name = "RechteckInPicBoxToolStripMenuItem"
        Me.RechteckInPicBoxToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.RechteckInPicBoxToolStripMenuItem.Text = "RechteckInPicBox"
        '
        'LinieFormToolStripMenuItem
        '
        Me.LinieFormToolStripMenuItem.Name = "LinieFormToolStripMenuItem"
        Me.LinieFormToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.LinieFormToolStripMenuItem.Text = "LinieForm"
        '
        'LiniePicToolStripMenuItem
        '
        Me.LiniePicToolStripMenuItem.Name = "LiniePicToolStripMenuItem"
        Me.LiniePicToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.LiniePicToolStripMenuItem.Text = "LiniePic"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Location = New System.Drawing.Point(44, 170)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(239, 240)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'LinieInFormToolStripMenuItem
        '
        Me.LinieInFormToolStripMenuItem.Name = "LinieInFormToolStripMenuItem"
        Me.LinieInFormToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.LinieInFormToolStripMenuItem.Text = "LinieInForm"
        '
        'LinieInPicToolStripMenuItem
        '
        Me.LinieInPicToolStripMenuItem.Name = "LinieInPicToolStripMenuItem"
        Me.LinieInPicToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.LinieInPicToolStripMenuItem.Text = "LinieInPic"
        '
        'FormRechteckMitMausZiehen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(342, 414)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "FormRechteckMitMausZiehen"
        Me.Text = "RechteckMitMausZiehen"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents AuswahlToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RechteckInFormToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RechteckInPicBoxToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LinieFormToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LiniePicToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LinieInFormToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LinieInPicToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
