<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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
        Me.txtGB = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnGBText = New System.Windows.Forms.Button()
        Me.cdGB = New System.Windows.Forms.ColorDialog()
        Me.btnCDGB = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.gbControl = New System.Windows.Forms.GroupBox()
        Me.gbText = New System.Windows.Forms.GroupBox()
        Me.gbSelectedIndex = New System.Windows.Forms.GroupBox()
        Me.btnDecrement = New System.Windows.Forms.Button()
        Me.btnIncrement = New System.Windows.Forms.Button()
        Me.gbSelectedData = New System.Windows.Forms.GroupBox()
        Me.btnDeleteSelected = New System.Windows.Forms.Button()
        Me.txtSetCurret = New System.Windows.Forms.TextBox()
        Me.txtGetCurret = New System.Windows.Forms.TextBox()
        Me.btnSetCurrent = New System.Windows.Forms.Button()
        Me.btnGetSelected = New System.Windows.Forms.Button()
        Me.gbOther = New System.Windows.Forms.GroupBox()
        Me.txtImport = New System.Windows.Forms.TextBox()
        Me.txtDeleteValue = New System.Windows.Forms.TextBox()
        Me.btnDeleteValue = New System.Windows.Forms.Button()
        Me.btnImport = New System.Windows.Forms.Button()
        Me.btnReplace = New System.Windows.Forms.Button()
        Me.txtNewValue = New System.Windows.Forms.TextBox()
        Me.txtCurrentValue = New System.Windows.Forms.TextBox()
        Me.ssMain = New System.Windows.Forms.StatusStrip()
        Me.tsslMain = New System.Windows.Forms.ToolStripStatusLabel()
        Me.btnAddValue = New System.Windows.Forms.Button()
        Me.txtAddValue = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.YLCMain = New SELNETOR_List_Control.SELNETORListControl()
        Me.gbControl.SuspendLayout()
        Me.gbText.SuspendLayout()
        Me.gbSelectedIndex.SuspendLayout()
        Me.gbSelectedData.SuspendLayout()
        Me.gbOther.SuspendLayout()
        Me.ssMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtGB
        '
        Me.txtGB.Location = New System.Drawing.Point(56, 34)
        Me.txtGB.Name = "txtGB"
        Me.txtGB.Size = New System.Drawing.Size(130, 20)
        Me.txtGB.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(76, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Group box text"
        '
        'btnGBText
        '
        Me.btnGBText.Location = New System.Drawing.Point(9, 32)
        Me.btnGBText.Name = "btnGBText"
        Me.btnGBText.Size = New System.Drawing.Size(42, 23)
        Me.btnGBText.TabIndex = 3
        Me.btnGBText.Text = "Set"
        Me.btnGBText.UseVisualStyleBackColor = True
        '
        'btnCDGB
        '
        Me.btnCDGB.Location = New System.Drawing.Point(9, 71)
        Me.btnCDGB.Name = "btnCDGB"
        Me.btnCDGB.Size = New System.Drawing.Size(42, 23)
        Me.btnCDGB.TabIndex = 4
        Me.btnCDGB.Text = "Set"
        Me.btnCDGB.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 55)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(102, 13)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Group box text color"
        '
        'gbControl
        '
        Me.gbControl.Controls.Add(Me.YLCMain)
        Me.gbControl.Location = New System.Drawing.Point(12, 12)
        Me.gbControl.Name = "gbControl"
        Me.gbControl.Size = New System.Drawing.Size(245, 154)
        Me.gbControl.TabIndex = 6
        Me.gbControl.TabStop = False
        Me.gbControl.Text = "SELNETOR List Control"
        '
        'gbText
        '
        Me.gbText.Controls.Add(Me.Label1)
        Me.gbText.Controls.Add(Me.txtGB)
        Me.gbText.Controls.Add(Me.Label2)
        Me.gbText.Controls.Add(Me.btnGBText)
        Me.gbText.Controls.Add(Me.btnCDGB)
        Me.gbText.Location = New System.Drawing.Point(263, 12)
        Me.gbText.Name = "gbText"
        Me.gbText.Size = New System.Drawing.Size(192, 98)
        Me.gbText.TabIndex = 7
        Me.gbText.TabStop = False
        Me.gbText.Text = "GroupBox Text Options"
        '
        'gbSelectedIndex
        '
        Me.gbSelectedIndex.Controls.Add(Me.btnDecrement)
        Me.gbSelectedIndex.Controls.Add(Me.btnIncrement)
        Me.gbSelectedIndex.Location = New System.Drawing.Point(263, 116)
        Me.gbSelectedIndex.Name = "gbSelectedIndex"
        Me.gbSelectedIndex.Size = New System.Drawing.Size(192, 49)
        Me.gbSelectedIndex.TabIndex = 8
        Me.gbSelectedIndex.TabStop = False
        Me.gbSelectedIndex.Text = "Selected Index Operations"
        '
        'btnDecrement
        '
        Me.btnDecrement.Location = New System.Drawing.Point(88, 19)
        Me.btnDecrement.Name = "btnDecrement"
        Me.btnDecrement.Size = New System.Drawing.Size(76, 23)
        Me.btnDecrement.TabIndex = 10
        Me.btnDecrement.Text = "Decrement"
        Me.btnDecrement.UseVisualStyleBackColor = True
        '
        'btnIncrement
        '
        Me.btnIncrement.Location = New System.Drawing.Point(6, 19)
        Me.btnIncrement.Name = "btnIncrement"
        Me.btnIncrement.Size = New System.Drawing.Size(76, 23)
        Me.btnIncrement.TabIndex = 9
        Me.btnIncrement.Text = "Increment"
        Me.btnIncrement.UseVisualStyleBackColor = True
        '
        'gbSelectedData
        '
        Me.gbSelectedData.Controls.Add(Me.btnDeleteSelected)
        Me.gbSelectedData.Controls.Add(Me.txtSetCurret)
        Me.gbSelectedData.Controls.Add(Me.txtGetCurret)
        Me.gbSelectedData.Controls.Add(Me.btnSetCurrent)
        Me.gbSelectedData.Controls.Add(Me.btnGetSelected)
        Me.gbSelectedData.Location = New System.Drawing.Point(12, 172)
        Me.gbSelectedData.Name = "gbSelectedData"
        Me.gbSelectedData.Size = New System.Drawing.Size(443, 110)
        Me.gbSelectedData.TabIndex = 9
        Me.gbSelectedData.TabStop = False
        Me.gbSelectedData.Text = "Selected Index Data Manulaption"
        '
        'btnDeleteSelected
        '
        Me.btnDeleteSelected.Location = New System.Drawing.Point(6, 77)
        Me.btnDeleteSelected.Name = "btnDeleteSelected"
        Me.btnDeleteSelected.Size = New System.Drawing.Size(75, 23)
        Me.btnDeleteSelected.TabIndex = 14
        Me.btnDeleteSelected.Text = "Delete"
        Me.btnDeleteSelected.UseVisualStyleBackColor = True
        '
        'txtSetCurret
        '
        Me.txtSetCurret.Location = New System.Drawing.Point(56, 51)
        Me.txtSetCurret.Name = "txtSetCurret"
        Me.txtSetCurret.Size = New System.Drawing.Size(133, 20)
        Me.txtSetCurret.TabIndex = 13
        '
        'txtGetCurret
        '
        Me.txtGetCurret.Location = New System.Drawing.Point(56, 22)
        Me.txtGetCurret.Name = "txtGetCurret"
        Me.txtGetCurret.Size = New System.Drawing.Size(133, 20)
        Me.txtGetCurret.TabIndex = 12
        '
        'btnSetCurrent
        '
        Me.btnSetCurrent.Location = New System.Drawing.Point(6, 48)
        Me.btnSetCurrent.Name = "btnSetCurrent"
        Me.btnSetCurrent.Size = New System.Drawing.Size(44, 23)
        Me.btnSetCurrent.TabIndex = 11
        Me.btnSetCurrent.Text = "Set"
        Me.btnSetCurrent.UseVisualStyleBackColor = True
        '
        'btnGetSelected
        '
        Me.btnGetSelected.Location = New System.Drawing.Point(6, 19)
        Me.btnGetSelected.Name = "btnGetSelected"
        Me.btnGetSelected.Size = New System.Drawing.Size(44, 23)
        Me.btnGetSelected.TabIndex = 10
        Me.btnGetSelected.Text = "Get"
        Me.btnGetSelected.UseVisualStyleBackColor = True
        '
        'gbOther
        '
        Me.gbOther.Controls.Add(Me.Label4)
        Me.gbOther.Controls.Add(Me.Label3)
        Me.gbOther.Controls.Add(Me.txtAddValue)
        Me.gbOther.Controls.Add(Me.btnAddValue)
        Me.gbOther.Controls.Add(Me.txtImport)
        Me.gbOther.Controls.Add(Me.txtDeleteValue)
        Me.gbOther.Controls.Add(Me.btnDeleteValue)
        Me.gbOther.Controls.Add(Me.btnImport)
        Me.gbOther.Controls.Add(Me.btnReplace)
        Me.gbOther.Controls.Add(Me.txtNewValue)
        Me.gbOther.Controls.Add(Me.txtCurrentValue)
        Me.gbOther.Location = New System.Drawing.Point(12, 288)
        Me.gbOther.Name = "gbOther"
        Me.gbOther.Size = New System.Drawing.Size(443, 136)
        Me.gbOther.TabIndex = 10
        Me.gbOther.TabStop = False
        Me.gbOther.Text = "Other Operations"
        '
        'txtImport
        '
        Me.txtImport.Location = New System.Drawing.Point(94, 47)
        Me.txtImport.Name = "txtImport"
        Me.txtImport.Size = New System.Drawing.Size(199, 20)
        Me.txtImport.TabIndex = 19
        Me.txtImport.Text = "a,b,c"
        '
        'txtDeleteValue
        '
        Me.txtDeleteValue.Location = New System.Drawing.Point(94, 76)
        Me.txtDeleteValue.Name = "txtDeleteValue"
        Me.txtDeleteValue.Size = New System.Drawing.Size(133, 20)
        Me.txtDeleteValue.TabIndex = 18
        '
        'btnDeleteValue
        '
        Me.btnDeleteValue.Location = New System.Drawing.Point(6, 74)
        Me.btnDeleteValue.Name = "btnDeleteValue"
        Me.btnDeleteValue.Size = New System.Drawing.Size(82, 23)
        Me.btnDeleteValue.TabIndex = 17
        Me.btnDeleteValue.Text = "Delete Value"
        Me.btnDeleteValue.UseVisualStyleBackColor = True
        '
        'btnImport
        '
        Me.btnImport.Location = New System.Drawing.Point(6, 45)
        Me.btnImport.Name = "btnImport"
        Me.btnImport.Size = New System.Drawing.Size(82, 23)
        Me.btnImport.TabIndex = 16
        Me.btnImport.Text = "Import Data"
        Me.btnImport.UseVisualStyleBackColor = True
        '
        'btnReplace
        '
        Me.btnReplace.Location = New System.Drawing.Point(145, 16)
        Me.btnReplace.Name = "btnReplace"
        Me.btnReplace.Size = New System.Drawing.Size(78, 23)
        Me.btnReplace.TabIndex = 15
        Me.btnReplace.Text = "Replace with"
        Me.btnReplace.UseVisualStyleBackColor = True
        '
        'txtNewValue
        '
        Me.txtNewValue.Location = New System.Drawing.Point(229, 19)
        Me.txtNewValue.Name = "txtNewValue"
        Me.txtNewValue.Size = New System.Drawing.Size(133, 20)
        Me.txtNewValue.TabIndex = 14
        '
        'txtCurrentValue
        '
        Me.txtCurrentValue.Location = New System.Drawing.Point(6, 19)
        Me.txtCurrentValue.Name = "txtCurrentValue"
        Me.txtCurrentValue.Size = New System.Drawing.Size(133, 20)
        Me.txtCurrentValue.TabIndex = 13
        '
        'ssMain
        '
        Me.ssMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsslMain})
        Me.ssMain.Location = New System.Drawing.Point(0, 427)
        Me.ssMain.Name = "ssMain"
        Me.ssMain.Size = New System.Drawing.Size(462, 22)
        Me.ssMain.TabIndex = 11
        Me.ssMain.Text = "StatusStrip1"
        '
        'tsslMain
        '
        Me.tsslMain.Name = "tsslMain"
        Me.tsslMain.Size = New System.Drawing.Size(182, 17)
        Me.tsslMain.Text = "SELNETOR List Control Sample Form Ready"
        '
        'btnAddValue
        '
        Me.btnAddValue.Location = New System.Drawing.Point(6, 103)
        Me.btnAddValue.Name = "btnAddValue"
        Me.btnAddValue.Size = New System.Drawing.Size(82, 23)
        Me.btnAddValue.TabIndex = 21
        Me.btnAddValue.Text = "Add Value"
        Me.btnAddValue.UseVisualStyleBackColor = True
        '
        'txtAddValue
        '
        Me.txtAddValue.Location = New System.Drawing.Point(94, 105)
        Me.txtAddValue.Name = "txtAddValue"
        Me.txtAddValue.Size = New System.Drawing.Size(133, 20)
        Me.txtAddValue.TabIndex = 22
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(300, 47)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(123, 13)
        Me.Label3.TabIndex = 23
        Me.Label3.Text = "Enter each data element"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(300, 60)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(114, 13)
        Me.Label4.TabIndex = 24
        Me.Label4.Text = "seperated by a comma"
        '
        'YLCMain
        '
        Me.YLCMain.BackColor = System.Drawing.Color.Transparent
        Me.YLCMain.colorGroupName = System.Drawing.Color.Black
        Me.YLCMain.Location = New System.Drawing.Point(6, 19)
        Me.YLCMain.Name = "YLCMain"
        Me.YLCMain.Size = New System.Drawing.Size(233, 134)
        Me.YLCMain.strBotData = Nothing
        Me.YLCMain.strGroupName = "Sample List"
        Me.YLCMain.strInitialDirectory = Nothing
        Me.YLCMain.TabIndex = 0
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(462, 449)
        Me.Controls.Add(Me.ssMain)
        Me.Controls.Add(Me.gbOther)
        Me.Controls.Add(Me.gbSelectedData)
        Me.Controls.Add(Me.gbSelectedIndex)
        Me.Controls.Add(Me.gbText)
        Me.Controls.Add(Me.gbControl)
        Me.Name = "frmMain"
        Me.Text = "SELNETOR List Control Sample Form"
        Me.gbControl.ResumeLayout(False)
        Me.gbText.ResumeLayout(False)
        Me.gbText.PerformLayout()
        Me.gbSelectedIndex.ResumeLayout(False)
        Me.gbSelectedData.ResumeLayout(False)
        Me.gbSelectedData.PerformLayout()
        Me.gbOther.ResumeLayout(False)
        Me.gbOther.PerformLayout()
        Me.ssMain.ResumeLayout(False)
        Me.ssMain.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents YLCMain As SELNETOR_List_Control.SELNETORListControl
    Friend WithEvents txtGB As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnGBText As System.Windows.Forms.Button
    Friend WithEvents cdGB As System.Windows.Forms.ColorDialog
    Friend WithEvents btnCDGB As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents gbControl As System.Windows.Forms.GroupBox
    Friend WithEvents gbText As System.Windows.Forms.GroupBox
    Friend WithEvents gbSelectedIndex As System.Windows.Forms.GroupBox
    Friend WithEvents btnIncrement As System.Windows.Forms.Button
    Friend WithEvents btnDecrement As System.Windows.Forms.Button
    Friend WithEvents gbSelectedData As System.Windows.Forms.GroupBox
    Friend WithEvents txtSetCurret As System.Windows.Forms.TextBox
    Friend WithEvents txtGetCurret As System.Windows.Forms.TextBox
    Friend WithEvents btnSetCurrent As System.Windows.Forms.Button
    Friend WithEvents btnGetSelected As System.Windows.Forms.Button
    Friend WithEvents gbOther As System.Windows.Forms.GroupBox
    Friend WithEvents btnReplace As System.Windows.Forms.Button
    Friend WithEvents txtNewValue As System.Windows.Forms.TextBox
    Friend WithEvents txtCurrentValue As System.Windows.Forms.TextBox
    Friend WithEvents btnDeleteSelected As System.Windows.Forms.Button
    Friend WithEvents btnImport As System.Windows.Forms.Button
    Friend WithEvents txtDeleteValue As System.Windows.Forms.TextBox
    Friend WithEvents btnDeleteValue As System.Windows.Forms.Button
    Friend WithEvents ssMain As System.Windows.Forms.StatusStrip
    Friend WithEvents tsslMain As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents txtImport As System.Windows.Forms.TextBox
    Friend WithEvents txtAddValue As System.Windows.Forms.TextBox
    Friend WithEvents btnAddValue As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label

End Class
