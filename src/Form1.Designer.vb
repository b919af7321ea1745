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
    Me.Panel1 = New System.Windows.Forms.Panel()
    Me.lblExplanation = New System.Windows.Forms.Label()
    Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
    Me.btnPerformSelectedAction = New System.Windows.Forms.Button()
    Me.rbPickList = New System.Windows.Forms.RadioButton()
    Me.rbContactList = New System.Windows.Forms.RadioButton()
    Me.rbLookup = New System.Windows.Forms.RadioButton()
    Me.rbShowDataReader = New System.Windows.Forms.RadioButton()
    Me.DataGridView1 = New System.Windows.Forms.DataGridView()
    Me.Panel1.SuspendLayout()
    Me.SplitContainer1.Panel1.SuspendLayout()
    Me.SplitContainer1.Panel2.SuspendLayout()
    Me.SplitContainer1.SuspendLayout()
    CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'Panel1
    '
    Me.Panel1.Controls.Add(Me.lblExplanation)
    Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
    Me.Panel1.Location = New System.Drawing.Point(0, 494)
    Me.Panel1.Name = "Panel1"
    Me.Panel1.Size = New System.Drawing.Size(838, 73)
    Me.Panel1.TabIndex = 0
    '
    'lblExplanation
    '
    Me.lblExplanation.Dock = System.Windows.Forms.DockStyle.Fill
    Me.lblExplanation.Location = New System.Drawing.Point(0, 0)
    Me.lblExplanation.Name = "lblExplanation"
    Me.lblExplanation.Padding = New System.Windows.Forms.Padding(2)
    Me.lblExplanation.Size = New System.Drawing.Size(838, 73)
    Me.lblExplanation.TabIndex = 0
    Me.lblExplanation.Text = "Label1"
    '
    'SplitContainer1
    '
    Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
    Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
    Me.SplitContainer1.Name = "SplitContainer1"
    '
    'SplitContainer1.Panel1
    '
    Me.SplitContainer1.Panel1.Controls.Add(Me.btnPerformSelectedAction)
    Me.SplitContainer1.Panel1.Controls.Add(Me.rbPickList)
    Me.SplitContainer1.Panel1.Controls.Add(Me.rbContactList)
    Me.SplitContainer1.Panel1.Controls.Add(Me.rbLookup)
    Me.SplitContainer1.Panel1.Controls.Add(Me.rbShowDataReader)
    '
    'SplitContainer1.Panel2
    '
    Me.SplitContainer1.Panel2.Controls.Add(Me.DataGridView1)
    Me.SplitContainer1.Size = New System.Drawing.Size(838, 494)
    Me.SplitContainer1.SplitterDistance = 197
    Me.SplitContainer1.TabIndex = 2
    '
    'btnPerformSelectedAction
    '
    Me.btnPerformSelectedAction.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
    Me.btnPerformSelectedAction.Location = New System.Drawing.Point(12, 458)
    Me.btnPerformSelectedAction.Name = "btnPerformSelectedAction"
    Me.btnPerformSelectedAction.Size = New System.Drawing.Size(143, 23)
    Me.btnPerformSelectedAction.TabIndex = 5
    Me.btnPerformSelectedAction.Text = "Perform Selected Action"
    Me.btnPerformSelectedAction.UseVisualStyleBackColor = True
    '
    'rbPickList
    '
    Me.rbPickList.AutoSize = True
    Me.rbPickList.Location = New System.Drawing.Point(12, 132)
    Me.rbPickList.Name = "rbPickList"
    Me.rbPickList.Size = New System.Drawing.Size(108, 17)
    Me.rbPickList.TabIndex = 3
    Me.rbPickList.TabStop = True
    Me.rbPickList.Text = "Show City Picklist"
    Me.rbPickList.UseVisualStyleBackColor = True
    '
    'rbContactList
    '
    Me.rbContactList.AutoSize = True
    Me.rbContactList.Location = New System.Drawing.Point(12, 60)
    Me.rbContactList.Name = "rbContactList"
    Me.rbContactList.Size = New System.Drawing.Size(153, 17)
    Me.rbContactList.TabIndex = 2
    Me.rbContactList.TabStop = True
    Me.rbContactList.Text = "Contact List via Framework"
    Me.rbContactList.UseVisualStyleBackColor = True
    '
    'rbLookup
    '
    Me.rbLookup.AutoSize = True
    Me.rbLookup.Location = New System.Drawing.Point(12, 96)
    Me.rbLookup.Name = "rbLookup"
    Me.rbLookup.Size = New System.Drawing.Size(169, 17)
    Me.rbLookup.TabIndex = 1
    Me.rbLookup.TabStop = True
    Me.rbLookup.Text = "Lookup Subset && Update Field"
    Me.rbLookup.UseVisualStyleBackColor = True
    '
    'rbShowDataReader
    '
    Me.rbShowDataReader.AutoSize = True
    Me.rbShowDataReader.Location = New System.Drawing.Point(12, 24)
    Me.rbShowDataReader.Name = "rbShowDataReader"
    Me.rbShowDataReader.Size = New System.Drawing.Size(167, 17)
    Me.rbShowDataReader.TabIndex = 0
    Me.rbShowDataReader.TabStop = True
    Me.rbShowDataReader.Text = "Data Reader via LINQ-to-SQL"
    Me.rbShowDataReader.UseVisualStyleBackColor = True
    '
    'DataGridView1
    '
    Me.DataGridView1.AllowUserToAddRows = False
    Me.DataGridView1.AllowUserToDeleteRows = False
    Me.DataGridView1.AllowUserToOrderColumns = True
    Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
    Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
    Me.DataGridView1.Location = New System.Drawing.Point(0, 0)
    Me.DataGridView1.Name = "DataGridView1"
    Me.DataGridView1.ReadOnly = True
    Me.DataGridView1.Size = New System.Drawing.Size(637, 494)
    Me.DataGridView1.TabIndex = 0
    '
    'Form1
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(838, 567)
    Me.Controls.Add(Me.SplitContainer1)
    Me.Controls.Add(Me.Panel1)
    Me.Name = "Form1"
    Me.Text = "Sage ACT! 2012 SDK Demo"
    Me.Panel1.ResumeLayout(False)
    Me.SplitContainer1.Panel1.ResumeLayout(False)
    Me.SplitContainer1.Panel1.PerformLayout()
    Me.SplitContainer1.Panel2.ResumeLayout(False)
    Me.SplitContainer1.ResumeLayout(False)
    CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)

  End Sub
  Friend WithEvents Panel1 As System.Windows.Forms.Panel
  Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
  Friend WithEvents rbPickList As System.Windows.Forms.RadioButton
  Friend WithEvents rbContactList As System.Windows.Forms.RadioButton
  Friend WithEvents rbLookup As System.Windows.Forms.RadioButton
  Friend WithEvents rbShowDataReader As System.Windows.Forms.RadioButton
  Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
  Friend WithEvents btnPerformSelectedAction As System.Windows.Forms.Button
  Friend WithEvents lblExplanation As System.Windows.Forms.Label

End Class
