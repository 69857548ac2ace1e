<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SELNETORListControl
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.gbList = New System.Windows.Forms.GroupBox()
        Me.lbList = New System.Windows.Forms.ListBox()
        Me.cmsList = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmiOpenReplace = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiOpenAdd = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiSave = New System.Windows.Forms.ToolStripMenuItem()
        Me.ofdList = New System.Windows.Forms.OpenFileDialog()
        Me.sfdList = New System.Windows.Forms.SaveFileDialog()
        Me.gbList.SuspendLayout()
        Me.cmsList.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbList
        '
        Me.gbList.Controls.Add(Me.lbList)
        Me.gbList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbList.Location = New System.Drawing.Point(0, 0)
        Me.gbList.Name = "gbList"
        Me.gbList.Size = New System.Drawing.Size(233, 134)
        Me.gbList.TabIndex = 0
        Me.gbList.TabStop = False
        '
        'lbList
        '
        Me.lbList.ContextMenuStrip = Me.cmsList
        Me.lbList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbList.FormattingEnabled = True
        Me.lbList.Location = New System.Drawing.Point(3, 16)
        Me.lbList.Name = "lbList"
        Me.lbList.Size = New System.Drawing.Size(227, 115)
        Me.lbList.TabIndex = 1
        '
        'cmsList
        '
        Me.cmsList.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiOpenReplace, Me.tsmiOpenAdd, Me.tsmiSave})
        Me.cmsList.Name = "cmsList"
        Me.cmsList.Size = New System.Drawing.Size(181, 70)
        '
        'tsmiOpenReplace
        '
        Me.tsmiOpenReplace.Name = "tsmiOpenReplace"
        Me.tsmiOpenReplace.Size = New System.Drawing.Size(180, 22)
        Me.tsmiOpenReplace.Text = "Open (Replace List)"
        '
        'tsmiOpenAdd
        '
        Me.tsmiOpenAdd.Name = "tsmiOpenAdd"
        Me.tsmiOpenAdd.Size = New System.Drawing.Size(180, 22)
        Me.tsmiOpenAdd.Text = "Open (Add to List)"
        '
        'tsmiSave
        '
        Me.tsmiSave.Name = "tsmiSave"
        Me.tsmiSave.Size = New System.Drawing.Size(180, 22)
        Me.tsmiSave.Text = "Save List"
        '
        'SELNETORListControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.gbList)
        Me.Name = "SELNETORListControl"
        Me.Size = New System.Drawing.Size(233, 134)
        Me.gbList.ResumeLayout(False)
        Me.cmsList.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gbList As System.Windows.Forms.GroupBox
    Friend WithEvents lbList As System.Windows.Forms.ListBox
    Friend WithEvents cmsList As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmiOpenReplace As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiOpenAdd As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiSave As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ofdList As System.Windows.Forms.OpenFileDialog
    Friend WithEvents sfdList As System.Windows.Forms.SaveFileDialog

End Class
