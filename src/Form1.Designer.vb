<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.components = New System.ComponentModel.Container()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BeendenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FarbeÄndernToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InVordergundBringenAnAusToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AnToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AusToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label2 = New System.Windows.Forms.Label()
        Me.FarbeVonKleinerUhrzeitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FarbeVonGroßerAnzeigeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ColorDialog2 = New System.Windows.Forms.ColorDialog()
        Me.MaximierenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AnToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AusToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(5, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Uhrzeit"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1})
        Me.MenuStrip1.Location = New System.Drawing.Point(-7, 21)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(150, 24)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BeendenToolStripMenuItem, Me.FarbeÄndernToolStripMenuItem, Me.InVordergundBringenAnAusToolStripMenuItem, Me.MaximierenToolStripMenuItem})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(50, 20)
        Me.ToolStripMenuItem1.Text = "Menü"
        '
        'BeendenToolStripMenuItem
        '
        Me.BeendenToolStripMenuItem.Name = "BeendenToolStripMenuItem"
        Me.BeendenToolStripMenuItem.Size = New System.Drawing.Size(245, 22)
        Me.BeendenToolStripMenuItem.Text = "Beenden"
        '
        'FarbeÄndernToolStripMenuItem
        '
        Me.FarbeÄndernToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FarbeVonKleinerUhrzeitToolStripMenuItem, Me.FarbeVonGroßerAnzeigeToolStripMenuItem})
        Me.FarbeÄndernToolStripMenuItem.Name = "FarbeÄndernToolStripMenuItem"
        Me.FarbeÄndernToolStripMenuItem.Size = New System.Drawing.Size(245, 22)
        Me.FarbeÄndernToolStripMenuItem.Text = "Farbe ändern"
        '
        'InVordergundBringenAnAusToolStripMenuItem
        '
        Me.InVordergundBringenAnAusToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AnToolStripMenuItem, Me.AusToolStripMenuItem})
        Me.InVordergundBringenAnAusToolStripMenuItem.Name = "InVordergundBringenAnAusToolStripMenuItem"
        Me.InVordergundBringenAnAusToolStripMenuItem.Size = New System.Drawing.Size(245, 22)
        Me.InVordergundBringenAnAusToolStripMenuItem.Text = "In Vordergund bringen (An/Aus)"
        '
        'AnToolStripMenuItem
        '
        Me.AnToolStripMenuItem.Name = "AnToolStripMenuItem"
        Me.AnToolStripMenuItem.Size = New System.Drawing.Size(94, 22)
        Me.AnToolStripMenuItem.Text = "An"
        '
        'AusToolStripMenuItem
        '
        Me.AusToolStripMenuItem.Name = "AusToolStripMenuItem"
        Me.AusToolStripMenuItem.Size = New System.Drawing.Size(94, 22)
        Me.AusToolStripMenuItem.Text = "Aus"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 72.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(601, 44)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(355, 108)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Uhrzeit"
        '
        'FarbeVonKleinerUhrzeitToolStripMenuItem
        '
        Me.FarbeVonKleinerUhrzeitToolStripMenuItem.Name = "FarbeVonKleinerUhrzeitToolStripMenuItem"
        Me.FarbeVonKleinerUhrzeitToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.FarbeVonKleinerUhrzeitToolStripMenuItem.Text = "Farbe von kleiner Anzeige"
        '
        'FarbeVonGroßerAnzeigeToolStripMenuItem
        '
        Me.FarbeVonGroßerAnzeigeToolStripMenuItem.Name = "FarbeVonGroßerAnzeigeToolStripMenuItem"
        Me.FarbeVonGroßerAnzeigeToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.FarbeVonGroßerAnzeigeToolStripMenuItem.Text = "Farbe von großer Anzeige"
        '
        'MaximierenToolStripMenuItem
        '
        Me.MaximierenToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AnToolStripMenuItem1, Me.AusToolStripMenuItem1})
        Me.MaximierenToolStripMenuItem.Name = "MaximierenToolStripMenuItem"
        Me.MaximierenToolStripMenuItem.Size = New System.Drawing.Size(245, 22)
        Me.MaximierenToolStripMenuItem.Text = "Maximieren"
        '
        'AnToolStripMenuItem1
        '
        Me.AnToolStripMenuItem1.Name = "AnToolStripMenuItem1"
        Me.AnToolStripMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.AnToolStripMenuItem1.Text = "An"
        '
        'AusToolStripMenuItem1
        '
        Me.AusToolStripMenuItem1.Name = "AusToolStripMenuItem1"
        Me.AusToolStripMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.AusToolStripMenuItem1.Text = "Aus"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(76, 43)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.Text = "Minu"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BeendenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FarbeÄndernToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InVordergundBringenAnAusToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents AnToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AusToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents FarbeVonKleinerUhrzeitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FarbeVonGroßerAnzeigeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ColorDialog2 As System.Windows.Forms.ColorDialog
    Friend WithEvents MaximierenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AnToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AusToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem

End Class
