<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class settings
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
        Me.lbl_numberOfRows = New System.Windows.Forms.Label()
        Me.nud_numberOfRows = New System.Windows.Forms.NumericUpDown()
        Me.lbl_numberOfCols = New System.Windows.Forms.Label()
        Me.nud_numberOfCols = New System.Windows.Forms.NumericUpDown()
        Me.lbl_colorChangeInterval = New System.Windows.Forms.Label()
        Me.nud_colorChangeInterval = New System.Windows.Forms.NumericUpDown()
        Me.btn_ok = New System.Windows.Forms.Button()
        CType(Me.nud_numberOfRows, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_numberOfCols, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_colorChangeInterval, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lbl_numberOfRows
        '
        Me.lbl_numberOfRows.AutoSize = True
        Me.lbl_numberOfRows.Location = New System.Drawing.Point(12, 14)
        Me.lbl_numberOfRows.Name = "lbl_numberOfRows"
        Me.lbl_numberOfRows.Size = New System.Drawing.Size(34, 13)
        Me.lbl_numberOfRows.TabIndex = 0
        Me.lbl_numberOfRows.Text = "Rows"
        '
        'nud_numberOfRows
        '
        Me.nud_numberOfRows.DataBindings.Add(New System.Windows.Forms.Binding("Value", Global.screenSpammy.My.MySettings.Default, "numberOfRows", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.nud_numberOfRows.Location = New System.Drawing.Point(172, 12)
        Me.nud_numberOfRows.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nud_numberOfRows.Name = "nud_numberOfRows"
        Me.nud_numberOfRows.Size = New System.Drawing.Size(100, 20)
        Me.nud_numberOfRows.TabIndex = 1
        Me.nud_numberOfRows.Value = Global.screenSpammy.My.MySettings.Default.numberOfRows
        '
        'lbl_numberOfCols
        '
        Me.lbl_numberOfCols.AutoSize = True
        Me.lbl_numberOfCols.Location = New System.Drawing.Point(12, 40)
        Me.lbl_numberOfCols.Name = "lbl_numberOfCols"
        Me.lbl_numberOfCols.Size = New System.Drawing.Size(47, 13)
        Me.lbl_numberOfCols.TabIndex = 2
        Me.lbl_numberOfCols.Text = "Columns"
        '
        'nud_numberOfCols
        '
        Me.nud_numberOfCols.DataBindings.Add(New System.Windows.Forms.Binding("Value", Global.screenSpammy.My.MySettings.Default, "numberOfCols", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.nud_numberOfCols.Location = New System.Drawing.Point(172, 38)
        Me.nud_numberOfCols.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nud_numberOfCols.Name = "nud_numberOfCols"
        Me.nud_numberOfCols.Size = New System.Drawing.Size(100, 20)
        Me.nud_numberOfCols.TabIndex = 3
        Me.nud_numberOfCols.Value = Global.screenSpammy.My.MySettings.Default.numberOfCols
        '
        'lbl_colorChangeInterval
        '
        Me.lbl_colorChangeInterval.AutoSize = True
        Me.lbl_colorChangeInterval.Location = New System.Drawing.Point(12, 66)
        Me.lbl_colorChangeInterval.Name = "lbl_colorChangeInterval"
        Me.lbl_colorChangeInterval.Size = New System.Drawing.Size(137, 13)
        Me.lbl_colorChangeInterval.TabIndex = 4
        Me.lbl_colorChangeInterval.Text = "Color change interval (ms)"
        '
        'nud_colorChangeInterval
        '
        Me.nud_colorChangeInterval.DataBindings.Add(New System.Windows.Forms.Binding("Value", Global.screenSpammy.My.MySettings.Default, "colorChangeInterval", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.nud_colorChangeInterval.Location = New System.Drawing.Point(172, 64)
        Me.nud_colorChangeInterval.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.nud_colorChangeInterval.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nud_colorChangeInterval.Name = "nud_colorChangeInterval"
        Me.nud_colorChangeInterval.Size = New System.Drawing.Size(100, 20)
        Me.nud_colorChangeInterval.TabIndex = 5
        Me.nud_colorChangeInterval.Value = Global.screenSpammy.My.MySettings.Default.colorChangeInterval
        '
        'btn_ok
        '
        Me.btn_ok.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btn_ok.Location = New System.Drawing.Point(197, 90)
        Me.btn_ok.Name = "btn_ok"
        Me.btn_ok.Size = New System.Drawing.Size(75, 23)
        Me.btn_ok.TabIndex = 6
        Me.btn_ok.Text = "OK"
        Me.btn_ok.UseVisualStyleBackColor = True
        '
        'settings
        '
        Me.AcceptButton = Me.btn_ok
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 125)
        Me.Controls.Add(Me.lbl_numberOfRows)
        Me.Controls.Add(Me.nud_numberOfRows)
        Me.Controls.Add(Me.lbl_numberOfCols)
        Me.Controls.Add(Me.nud_numberOfCols)
        Me.Controls.Add(Me.lbl_colorChangeInterval)
        Me.Controls.Add(Me.nud_colorChangeInterval)
        Me.Controls.Add(Me.btn_ok)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "settings"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Options"
        CType(Me.nud_numberOfRows, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_numberOfCols, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_colorChangeInterval, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbl_numberOfRows As System.Windows.Forms.Label
    Friend WithEvents nud_numberOfRows As System.Windows.Forms.NumericUpDown
    Friend WithEvents lbl_numberOfCols As System.Windows.Forms.Label
    Friend WithEvents nud_numberOfCols As System.Windows.Forms.NumericUpDown
    Friend WithEvents lbl_colorChangeInterval As System.Windows.Forms.Label
    Friend WithEvents nud_colorChangeInterval As System.Windows.Forms.NumericUpDown
    Friend WithEvents btn_ok As System.Windows.Forms.Button

End Class
