Namespace App.Dashboard
Partial Class BindingGridForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents ContentPanel As System.Windows.Forms.Panel
    Friend WithEvents StatusLabel As System.Windows.Forms.Label
    Friend WithEvents ResultsGrid As System.Windows.Forms.DataGridView
    Friend WithEvents FooterPanel As System.Windows.Forms.Panel
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents HeaderLabel As System.Windows.Forms.Label
    Friend WithEvents SubtitleLabel As System.Windows.Forms.Label
    Friend WithEvents ErrorLabel As System.Windows.Forms.Label
    Friend WithEvents CountLabel As System.Windows.Forms.Label
    Friend WithEvents ToolbarLabel As System.Windows.Forms.Label
    Friend WithEvents DetailLabel As System.Windows.Forms.Label
    Friend WithEvents SummaryLabel As System.Windows.Forms.Label
    Friend WithEvents NoteLabel As System.Windows.Forms.Label
    Friend WithEvents SidePanel As System.Windows.Forms.Panel
    Friend WithEvents HintLabel As System.Windows.Forms.Label
    Friend WithEvents WarningLabel As System.Windows.Forms.Label
    Friend WithEvents LegendLabel As System.Windows.Forms.Label
    Friend WithEvents FilterLabel As System.Windows.Forms.Label
    Friend WithEvents SearchLabel As System.Windows.Forms.Label
    Friend WithEvents SortLabel As System.Windows.Forms.Label
    Friend WithEvents PagerLabel As System.Windows.Forms.Label
    Friend WithEvents RefreshLabel As System.Windows.Forms.Label
    Friend WithEvents ExportLabel As System.Windows.Forms.Label
    Friend WithEvents PrintLabel As System.Windows.Forms.Label
    Friend WithEvents ProgressLabel As System.Windows.Forms.Label
    Friend WithEvents ResetLabel As System.Windows.Forms.Label
    Friend WithEvents ApplyLabel As System.Windows.Forms.Label
    Friend WithEvents CancelLabel As System.Windows.Forms.Label
    Friend WithEvents SaveLabel As System.Windows.Forms.Label
    Friend WithEvents LoadLabel As System.Windows.Forms.Label
    Friend WithEvents BackLabel As System.Windows.Forms.Label
    Friend WithEvents NextLabel As System.Windows.Forms.Label
    Friend WithEvents HelpLabel As System.Windows.Forms.Label
    Friend WithEvents AboutLabel As System.Windows.Forms.Label
    Friend WithEvents ButtonPanel As System.Windows.Forms.Panel
    Friend WithEvents ViewLabel As System.Windows.Forms.Label
    Friend WithEvents EditLabel As System.Windows.Forms.Label
    Friend WithEvents DeleteLabel As System.Windows.Forms.Label
    Friend WithEvents CreateLabel As System.Windows.Forms.Label
    Friend WithEvents ExportHintLabel As System.Windows.Forms.Label
    Friend WithEvents ImportLabel As System.Windows.Forms.Label
    Friend WithEvents TotalLabel As System.Windows.Forms.Label
    Friend WithEvents MessageLabel As System.Windows.Forms.Label
    Friend WithEvents TooltipLabel As System.Windows.Forms.Label
    Friend WithEvents StatusBarLabel As System.Windows.Forms.Label
    Friend WithEvents ErrorHintLabel As System.Windows.Forms.Label
    Friend WithEvents InfoLabel As System.Windows.Forms.Label
    Friend WithEvents WarningBarLabel As System.Windows.Forms.Label
    Friend WithEvents SuccessLabel As System.Windows.Forms.Label
    Friend WithEvents ProgressBarLabel As System.Windows.Forms.Label
    Friend WithEvents TimestampLabel As System.Windows.Forms.Label
    Friend WithEvents UserLabel As System.Windows.Forms.Label
    Friend WithEvents RoleLabel As System.Windows.Forms.Label
    Friend WithEvents LocationLabel As System.Windows.Forms.Label
    Friend WithEvents CategoryLabel As System.Windows.Forms.Label
    Friend WithEvents VersionLabel As System.Windows.Forms.Label
    Friend WithEvents OwnerLabel As System.Windows.Forms.Label
    Friend WithEvents DateLabel As System.Windows.Forms.Label
    Friend WithEvents DescriptionLabel As System.Windows.Forms.Label

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()
        Me.model.Components = New System.ComponentModel.Container()
        Me.TitleLabel = New System.Windows.Forms.Label()
        Me.ContentPanel = New System.Windows.Forms.Panel()
        Me.ResultsGrid = New System.Windows.Forms.DataGridView()
        Me.idColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nameColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.itemsBindingSource = New System.Windows.Forms.BindingSource(Me.model.Components)
        Me.modelButton = New System.Windows.Forms.Button()
        Me.ContentPanel.SuspendLayout()
        CType(Me.ResultsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.itemsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TitleLabel
        '
        Me.TitleLabel.Dock = System.Windows.Forms.DockStyle.Top
        Me.TitleLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleLabel.Location = New System.Drawing.Point(0, 0)
        Me.TitleLabel.Name = "TitleLabel"
        Me.TitleLabel.Size = New System.Drawing.Size(600, 40)
        Me.TitleLabel.TabIndex = 0
        Me.TitleLabel.Text = "Items"
        Me.TitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ContentPanel
        '
        ApplyBorderStyle(Of System.Windows.Forms.Panel)(Me.ContentPanel, System.Windows.Forms.BorderStyle.FixedSingle, "A"c, 76)
        Me.ContentPanel.Controls.Add(Me.ResultsGrid)
        Me.ContentPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ContentPanel.Location = New System.Drawing.Point(0, 40)
        Me.ContentPanel.Name = "ContentPanel"
        Me.ContentPanel.Size = New System.Drawing.Size(600, 320)
        Me.ContentPanel.TabIndex = 1
        '
        'ResultsGrid
        '
        Me.ResultsGrid.AutoGenerateColumns = False
        ApplyCellAlignment(Of System.Windows.Forms.DataGridViewCellStyle)(Me.ResultsGrid.ColumnHeadersDefaultCellStyle, System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter, 87, "A"c)
        Me.ResultsGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.idColumn, Me.nameColumn})
        Me.ResultsGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ResultsGrid.Location = New System.Drawing.Point(0, 0)
        Me.ResultsGrid.Name = "ResultsGrid"
        Me.ResultsGrid.Size = New System.Drawing.Size(598, 318)
        Me.ResultsGrid.TabIndex = 0
        '
        'idColumn
        '
        Me.idColumn.DataPropertyName = "Id"
        Me.idColumn.HeaderText = "Id"
        Me.idColumn.Name = "idColumn"
        '
        'nameColumn
        '
        Me.nameColumn.DataPropertyName = "Name"
        Me.nameColumn.HeaderText = "Name"
        Me.nameColumn.Name = "nameColumn"
        '
        'modelButton
        '
        Me.modelButton.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.modelButton.Location = New System.Drawing.Point(0, 360)
        Me.modelButton.Name = "modelButton"
        Me.modelButton.Size = New System.Drawing.Size(600, 40)
        Me.modelButton.TabIndex = 2
        Me.modelButton.Text = "Close"
        '
        'BindingGridForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(600, 400)
        Me.ControlBox = False
        Me.Controls.Add(Me.ContentPanel)
        Me.Controls.Add(Me.modelButton)
        Me.Controls.Add(Me.TitleLabel)
        Me.Name = "BindingGridForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ContentPanel.ResumeLayout(False)
        CType(Me.ResultsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.itemsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
