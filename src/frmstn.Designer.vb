<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmstn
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
        Me.chkOnTop = New System.Windows.Forms.CheckBox()
        Me.chkCopy = New System.Windows.Forms.CheckBox()
        Me.numOpacity = New System.Windows.Forms.NumericUpDown()
        Me.txtFirst = New System.Windows.Forms.TextBox()
        Me.txtLast = New System.Windows.Forms.TextBox()
        Me.btnFirstColor = New System.Windows.Forms.Button()
        Me.btnLastColor = New System.Windows.Forms.Button()
        Me.grd = New System.Windows.Forms.DataGridView()
        Me.colA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colB = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        CType(Me.numOpacity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'chkOnTop
        '
        Me.chkOnTop.AutoSize = True
        Me.chkOnTop.Location = New System.Drawing.Point(12, 12)
        Me.chkOnTop.Name = "chkOnTop"
        Me.chkOnTop.Size = New System.Drawing.Size(118, 20)
        Me.chkOnTop.TabIndex = 0
        Me.chkOnTop.Text = "Always on top"
        '
        'chkCopy
        '
        Me.chkCopy.AutoSize = True
        Me.chkCopy.Location = New System.Drawing.Point(180, 12)
        Me.chkCopy.Name = "chkCopy"
        Me.chkCopy.Size = New System.Drawing.Size(138, 20)
        Me.chkCopy.TabIndex = 1
        Me.chkCopy.Text = "Copy to clipboard"
        '
        'numOpacity
        '
        Me.numOpacity.DecimalPlaces = 2
        Me.numOpacity.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.numOpacity.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numOpacity.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.numOpacity.Location = New System.Drawing.Point(120, 42)
        Me.numOpacity.Name = "numOpacity"
        Me.numOpacity.Size = New System.Drawing.Size(70, 23)
        Me.numOpacity.TabIndex = 2
        '
        'txtFirst
        '
        Me.txtFirst.Location = New System.Drawing.Point(120, 72)
        Me.txtFirst.Name = "txtFirst"
        Me.txtFirst.Size = New System.Drawing.Size(220, 23)
        Me.txtFirst.TabIndex = 3
        '
        'txtLast
        '
        Me.txtLast.Location = New System.Drawing.Point(120, 102)
        Me.txtLast.Name = "txtLast"
        Me.txtLast.Size = New System.Drawing.Size(220, 23)
        Me.txtLast.TabIndex = 4
        '
        'btnFirstColor
        '
        Me.btnFirstColor.Location = New System.Drawing.Point(120, 132)
        Me.btnFirstColor.Name = "btnFirstColor"
        Me.btnFirstColor.Size = New System.Drawing.Size(60, 26)
        Me.btnFirstColor.TabIndex = 5
        '
        'btnLastColor
        '
        Me.btnLastColor.Location = New System.Drawing.Point(120, 164)
        Me.btnLastColor.Name = "btnLastColor"
        Me.btnLastColor.Size = New System.Drawing.Size(60, 26)
        Me.btnLastColor.TabIndex = 6
        '
        'grd
        '
        Me.grd.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.grd.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colA, Me.colB})
        Me.grd.RowHeadersVisible = False
        Me.grd.Location = New System.Drawing.Point(12, 198)
        Me.grd.Name = "grd"
        Me.grd.Size = New System.Drawing.Size(328, 150)
        Me.grd.TabIndex = 7
        '
        'colA
        '
        Me.colA.HeaderText = "A"
        Me.colA.Name = "colA"
        '
        'colB
        '
        Me.colB.HeaderText = "B"
        Me.colB.Name = "colB"
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(265, 356)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 28)
        Me.btnSave.TabIndex = 8
        Me.btnSave.Text = "Save"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 46)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(70, 16)
        Me.Label1.Text = "Opacity"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 76)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 16)
        Me.Label2.Text = "First chars"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 106)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(70, 16)
        Me.Label3.Text = "Last chars"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 138)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(70, 16)
        Me.Label4.Text = "First color"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 170)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(70, 16)
        Me.Label5.Text = "Last color"
        '
        'frmstn
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(352, 396)
        Me.Controls.Add(Me.chkOnTop)
        Me.Controls.Add(Me.chkCopy)
        Me.Controls.Add(Me.numOpacity)
        Me.Controls.Add(Me.txtFirst)
        Me.Controls.Add(Me.txtLast)
        Me.Controls.Add(Me.btnFirstColor)
        Me.Controls.Add(Me.btnLastColor)
        Me.Controls.Add(Me.grd)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmstn"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Settings"
        CType(Me.numOpacity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents chkOnTop As System.Windows.Forms.CheckBox
    Friend WithEvents chkCopy As System.Windows.Forms.CheckBox
    Friend WithEvents numOpacity As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtFirst As System.Windows.Forms.TextBox
    Friend WithEvents txtLast As System.Windows.Forms.TextBox
    Friend WithEvents btnFirstColor As System.Windows.Forms.Button
    Friend WithEvents btnLastColor As System.Windows.Forms.Button
    Friend WithEvents grd As System.Windows.Forms.DataGridView
    Friend WithEvents colA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colB As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
End Class
