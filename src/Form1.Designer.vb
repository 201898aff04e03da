<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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
        Me.btn_mainStart = New System.Windows.Forms.Button()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SicherToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GaaanzSicherToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Würkli100ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RICHTIGSicherToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PotzHolzöpfelUndZipfelchappeWürkliGanzGanzGanzGanzTuusigHuntertMillioneMilliardeProzäntSicherToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GANGToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btn_mainStart
        '
        Me.btn_mainStart.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_mainStart.Location = New System.Drawing.Point(12, 27)
        Me.btn_mainStart.Name = "btn_mainStart"
        Me.btn_mainStart.Size = New System.Drawing.Size(260, 83)
        Me.btn_mainStart.TabIndex = 0
        Me.btn_mainStart.Text = "START SPAMMING ME!"
        Me.btn_mainStart.UseVisualStyleBackColor = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(284, 24)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OptionsToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.FileToolStripMenuItem.Text = "Stöff"
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.OptionsToolStripMenuItem.Text = "Options"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SicherToolStripMenuItem})
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.ExitToolStripMenuItem.Text = "Gang go schisse"
        '
        'SicherToolStripMenuItem
        '
        Me.SicherToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GaaanzSicherToolStripMenuItem})
        Me.SicherToolStripMenuItem.Name = "SicherToolStripMenuItem"
        Me.SicherToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.SicherToolStripMenuItem.Text = "Sicher?"
        '
        'GaaanzSicherToolStripMenuItem
        '
        Me.GaaanzSicherToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Würkli100ToolStripMenuItem})
        Me.GaaanzSicherToolStripMenuItem.Name = "GaaanzSicherToolStripMenuItem"
        Me.GaaanzSicherToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.GaaanzSicherToolStripMenuItem.Text = "Gaaanz sicher?"
        '
        'Würkli100ToolStripMenuItem
        '
        Me.Würkli100ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RICHTIGSicherToolStripMenuItem})
        Me.Würkli100ToolStripMenuItem.Name = "Würkli100ToolStripMenuItem"
        Me.Würkli100ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.Würkli100ToolStripMenuItem.Text = "Würkli 100%?"
        '
        'RICHTIGSicherToolStripMenuItem
        '
        Me.RICHTIGSicherToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PotzHolzöpfelUndZipfelchappeWürkliGanzGanzGanzGanzTuusigHuntertMillioneMilliardeProzäntSicherToolStripMenuItem})
        Me.RICHTIGSicherToolStripMenuItem.Name = "RICHTIGSicherToolStripMenuItem"
        Me.RICHTIGSicherToolStripMenuItem.Size = New System.Drawing.Size(652, 22)
        Me.RICHTIGSicherToolStripMenuItem.Text = "Potz Holzöpfel und Zipfelchappe, würkli ganz ganz ganz ganz tuusig huntert mill" & _
    "ione milliarde prozänt sicher?"
        '
        'PotzHolzöpfelUndZipfelchappeWürkliGanzGanzGanzGanzTuusigHuntertMillioneMilliardeProzäntSicherToolStripMenuItem
        '
        Me.PotzHolzöpfelUndZipfelchappeWürkliGanzGanzGanzGanzTuusigHuntertMillioneMilliardeProzäntSicherToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GANGToolStripMenuItem})
        Me.PotzHolzöpfelUndZipfelchappeWürkliGanzGanzGanzGanzTuusigHuntertMillioneMilliardeProzäntSicherToolStripMenuItem.Name = "PotzHolzöpfelUndZipfelchappeWürkliGanzGanzGanzGanzTuusigHuntertMillioneMilliardeP" & _
    "rozäntSicherToolStripMenuItem"
        Me.PotzHolzöpfelUndZipfelchappeWürkliGanzGanzGanzGanzTuusigHuntertMillioneMilliardeProzäntSicherToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.PotzHolzöpfelUndZipfelchappeWürkliGanzGanzGanzGanzTuusigHuntertMillioneMilliardeProzäntSicherToolStripMenuItem.Text = "Dehalt -.-"
        '
        'GANGToolStripMenuItem
        '
        Me.GANGToolStripMenuItem.Name = "GANGToolStripMenuItem"
        Me.GANGToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.GANGToolStripMenuItem.Text = "GANG!"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 122)
        Me.Controls.Add(Me.btn_mainStart)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "We spam YOU!"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btn_mainStart As System.Windows.Forms.Button
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SicherToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GaaanzSicherToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Würkli100ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RICHTIGSicherToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PotzHolzöpfelUndZipfelchappeWürkliGanzGanzGanzGanzTuusigHuntertMillioneMilliardeProzäntSicherToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GANGToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
