<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DateienSavLoad
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Einfugen = New System.Windows.Forms.Button
        Me.editiere = New System.Windows.Forms.Button
        Me.Del = New System.Windows.Forms.Button
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.DateienToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SpeichernToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LadenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Programm01ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Programm02ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Programm03ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Programm04ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Programm05ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GleisNToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LöschenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Tet1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Test2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.StandartBefehleLaden = New System.Windows.Forms.Button
        Me.Programm01ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.Programm02ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.Programm03ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.Programm04ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.Programm05ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuStrip1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Einfugen
        '
        Me.Einfugen.Location = New System.Drawing.Point(0, 27)
        Me.Einfugen.Name = "Einfugen"
        Me.Einfugen.Size = New System.Drawing.Size(75, 23)
        Me.Einfugen.TabIndex = 48
        Me.Einfugen.Text = "Einfügen"
        Me.Einfugen.UseVisualStyleBackColor = True
        '
        'editiere
        '
        Me.editiere.Location = New System.Drawing.Point(0, 56)
        Me.editiere.Name = "editiere"
        Me.editiere.Size = New System.Drawing.Size(75, 23)
        Me.editiere.TabIndex = 51
        Me.editiere.Text = "Editieren"
        Me.editiere.UseVisualStyleBackColor = True
        '
        'Del
        '
        Me.Del.Location = New System.Drawing.Point(0, 85)
        Me.Del.Name = "Del"
        Me.Del.Size = New System.Drawing.Size(75, 23)
        Me.Del.TabIndex = 56
        Me.Del.Text = "Löschen"
        Me.Del.UseVisualStyleBackColor = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DateienToolStripMenuItem, Me.ToolStripMenuItem1})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(226, 24)
        Me.MenuStrip1.TabIndex = 62
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'DateienToolStripMenuItem
        '
        Me.DateienToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SpeichernToolStripMenuItem, Me.LadenToolStripMenuItem, Me.LöschenToolStripMenuItem})
        Me.DateienToolStripMenuItem.Name = "DateienToolStripMenuItem"
        Me.DateienToolStripMenuItem.Size = New System.Drawing.Size(56, 20)
        Me.DateienToolStripMenuItem.Text = "Dateien"
        '
        'SpeichernToolStripMenuItem
        '
        Me.SpeichernToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Programm01ToolStripMenuItem1, Me.Programm02ToolStripMenuItem1, Me.Programm03ToolStripMenuItem1, Me.Programm04ToolStripMenuItem1, Me.Programm05ToolStripMenuItem1})
        Me.SpeichernToolStripMenuItem.Name = "SpeichernToolStripMenuItem"
        Me.SpeichernToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.SpeichernToolStripMenuItem.Text = "Speichern"
        '
        'LadenToolStripMenuItem
        '
        Me.LadenToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Programm01ToolStripMenuItem, Me.Programm02ToolStripMenuItem, Me.Programm03ToolStripMenuItem, Me.Programm04ToolStripMenuItem, Me.Programm05ToolStripMenuItem, Me.GleisNToolStripMenuItem})
        Me.LadenToolStripMenuItem.Name = "LadenToolStripMenuItem"
        Me.LadenToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.LadenToolStripMenuItem.Text = "Laden"
        '
        'Programm01ToolStripMenuItem
        '
        Me.Programm01ToolStripMenuItem.Name = "Programm01ToolStripMenuItem"
        Me.Programm01ToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.Programm01ToolStripMenuItem.Text = "Programm01"
        '
        'Programm02ToolStripMenuItem
        '
        Me.Programm02ToolStripMenuItem.Name = "Programm02ToolStripMenuItem"
        Me.Programm02ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.Programm02ToolStripMenuItem.Text = "Programm02"
        '
        'Programm03ToolStripMenuItem
        '
        Me.Programm03ToolStripMenuItem.Name = "Programm03ToolStripMenuItem"
        Me.Programm03ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.Programm03ToolStripMenuItem.Text = "Programm03"
        '
        'Programm04ToolStripMenuItem
        '
        Me.Programm04ToolStripMenuItem.Name = "Programm04ToolStripMenuItem"
        Me.Programm04ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.Programm04ToolStripMenuItem.Text = "Programm04"
        '
        'Programm05ToolStripMenuItem
        '
        Me.Programm05ToolStripMenuItem.Name = "Programm05ToolStripMenuItem"
        Me.Programm05ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.Programm05ToolStripMenuItem.Text = "Programm05"
        '
        'GleisNToolStripMenuItem
        '
        Me.GleisNToolStripMenuItem.Name = "GleisNToolStripMenuItem"
        Me.GleisNToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.GleisNToolStripMenuItem.Text = "gleis_N"
        '
        'LöschenToolStripMenuItem
        '
        Me.LöschenToolStripMenuItem.Name = "LöschenToolStripMenuItem"
        Me.LöschenToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.LöschenToolStripMenuItem.Text = "Löschen"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem2, Me.ToolStripMenuItem3, Me.ToolStripMenuItem9})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(92, 20)
        Me.ToolStripMenuItem1.Text = "DateienBefehle"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(132, 22)
        Me.ToolStripMenuItem2.Text = "Speichern"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem4, Me.ToolStripMenuItem5, Me.ToolStripMenuItem6, Me.ToolStripMenuItem7, Me.ToolStripMenuItem8})
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(132, 22)
        Me.ToolStripMenuItem3.Text = "Laden"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(145, 22)
        Me.ToolStripMenuItem4.Text = "Programm01"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(145, 22)
        Me.ToolStripMenuItem5.Text = "Programm02"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(145, 22)
        Me.ToolStripMenuItem6.Text = "Programm03"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(145, 22)
        Me.ToolStripMenuItem7.Text = "Programm04"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(145, 22)
        Me.ToolStripMenuItem8.Text = "Programm05"
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(132, 22)
        Me.ToolStripMenuItem9.Text = "Löschen"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Tet1ToolStripMenuItem, Me.Test2ToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(113, 48)
        '
        'Tet1ToolStripMenuItem
        '
        Me.Tet1ToolStripMenuItem.Name = "Tet1ToolStripMenuItem"
        Me.Tet1ToolStripMenuItem.Size = New System.Drawing.Size(112, 22)
        Me.Tet1ToolStripMenuItem.Text = "Tet1"
        '
        'Test2ToolStripMenuItem
        '
        Me.Test2ToolStripMenuItem.Name = "Test2ToolStripMenuItem"
        Me.Test2ToolStripMenuItem.Size = New System.Drawing.Size(112, 22)
        Me.Test2ToolStripMenuItem.Text = "Test2"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(144, 27)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 63
        Me.Button1.Text = "Einfügen"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(144, 56)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 64
        Me.Button2.Text = "Editieren"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(144, 85)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 65
        Me.Button3.Text = "Löschen"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'StandartBefehleLaden
        '
        Me.StandartBefehleLaden.Location = New System.Drawing.Point(0, 136)
        Me.StandartBefehleLaden.Name = "StandartBefehleLaden"
        Me.StandartBefehleLaden.Size = New System.Drawing.Size(116, 23)
        Me.StandartBefehleLaden.TabIndex = 66
        Me.StandartBefehleLaden.Text = "StandartBefehleLaden"
        Me.StandartBefehleLaden.UseVisualStyleBackColor = True
        '
        'Programm01ToolStripMenuItem1
        '
        Me.Programm01ToolStripMenuItem1.Name = "Programm01ToolStripMenuItem1"
        Me.Programm01ToolStripMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.Programm01ToolStripMenuItem1.Text = "Programm01"
        '
        'Programm02ToolStripMenuItem1
        '
        Me.Programm02ToolStripMenuItem1.Name = "Programm02ToolStripMenuItem1"
        Me.Programm02ToolStripMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.Programm02ToolStripMenuItem1.Text = "Programm02"
        '
        'Programm03ToolStripMenuItem1
        '
        Me.Programm03ToolStripMenuItem1.Name = "Programm03ToolStripMenuItem1"
        Me.Programm03ToolStripMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.Programm03ToolStripMenuItem1.Text = "Programm03"
        '
        'Programm04ToolStripMenuItem1
        '
        Me.Programm04ToolStripMenuItem1.Name = "Programm04ToolStripMenuItem1"
        Me.Programm04ToolStripMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.Programm04ToolStripMenuItem1.Text = "Programm04"
        '
        'Programm05ToolStripMenuItem1
        '
        Me.Programm05ToolStripMenuItem1.Name = "Programm05ToolStripMenuItem1"
        Me.Programm05ToolStripMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.Programm05ToolStripMenuItem1.Text = "Programm05"
        '
        'DateienSavLoad
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(226, 171)
        Me.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Controls.Add(Me.StandartBefehleLaden)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Del)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.editiere)
        Me.Controls.Add(Me.Einfugen)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "DateienSavLoad"
        Me.Text = "LoadSave"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Einfugen As System.Windows.Forms.Button
    Friend WithEvents editiere As System.Windows.Forms.Button
    Friend WithEvents Del As System.Windows.Forms.Button
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents DateienToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SpeichernToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LadenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LöschenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents Tet1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Test2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Programm01ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Programm02ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Programm03ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Programm04ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Programm05ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GleisNToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StandartBefehleLaden As System.Windows.Forms.Button
    Friend WithEvents Programm01ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Programm02ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Programm03ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Programm04ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Programm05ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
End Class
