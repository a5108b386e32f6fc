Namespace ControlPanel
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Button_Down = New System.Windows.Forms.Button()
        Me.valorderfalse = New System.Windows.Forms.Label()
        Me.valorderin = New System.Windows.Forms.Label()
        Me.DataTable1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet1 = New System.Data.DataSet()
        Me.amodv = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.StateValue = New System.Windows.Forms.Timer(Me.components)
        Me.CurrentItem = New System.Windows.Forms.DataGridView()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button_Down
        '
        Me.Button_Down.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button_Down.Font = New System.Drawing.Font("Arial Black", 48.0!, System.Drawing.FontStyle.Bold)
        Me.Button_Down.ForeColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.Button_Down.Location = New System.Drawing.Point(108, 336)
        Me.Button_Down.Name = "Button_Down"
        Me.Button_Down.Size = New System.Drawing.Size(557, 74)
        Me.Button_Down.TabIndex = 89
        Me.Button_Down.Text = "FERMER"
        Me.Button_Down.UseVisualStyleBackColor = False
        '
        'valorderfalse
        '
        Me.valorderfalse.Font = New System.Drawing.Font("Arial Black", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.valorderfalse.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.valorderfalse.Location = New System.Drawing.Point(12, 51)
        Me.valorderfalse.Name = "valorderfalse"
        Me.valorderfalse.Size = New System.Drawing.Size(724, 155)
        Me.valorderfalse.TabIndex = 88
        Me.valorderfalse.Text = "ENCAISSE"
        '
        'valorderin
        '
        Me.valorderin.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.valorderin.Dock = System.Windows.Forms.DockStyle.Top
        Me.valorderin.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.valorderin.ForeColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.valorderin.Location = New System.Drawing.Point(0, 0)
        Me.valorderin.Name = "valorderin"
        Me.valorderin.Size = New System.Drawing.Size(827, 40)
        Me.valorderin.TabIndex = 87
        Me.valorderin.Text = "VALORISATION DES ORDRES INTERETS"
        Me.valorderin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "NewDataSet"
        Me.DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.DataSet1.Tables.Add("Table1").Columns.Add("NF-AF")
        '
        'DataTable1BindingSource
        '
        Me.DataTable1BindingSource.DataMember = "Table1"
        Me.DataTable1BindingSource.DataSource = Me.DataSet1
        '
        'StateValue
        '
        Me.StateValue.Enabled = True
        '
        'CurrentItem
        '
        Me.CurrentItem.Enabled = False
        Me.CurrentItem.Tag = Nothing
        Me.CurrentItem.DataSource = Nothing
        Me.CurrentItem.DataMember = Nothing
        Me.CurrentItem.Text = Nothing
        '
        'amodv
        '
        Me.amodv.AutoSize = True
        Me.amodv.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataTable1BindingSource, "NF-AF", True))
        Me.amodv.ForeColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.amodv.Location = New System.Drawing.Point(412, 228)
        Me.amodv.Name = "amodv"
        Me.amodv.Size = New System.Drawing.Size(39, 13)
        Me.amodv.TabIndex = 90
        Me.amodv.Text = "NF-AF"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataTable1BindingSource, "NF-AF", True))
        Me.Label5.ForeColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.Label5.Location = New System.Drawing.Point(457, 275)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(39, 13)
        Me.Label5.TabIndex = 91
        Me.Label5.Text = "NF-AF"
        '
        'Label7
        '
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Font = New System.Drawing.Font("Arial Black", 72.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(357, 153)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(339, 135)
        Me.Label7.TabIndex = 92
        Me.Label7.Text = "ENCAISSE"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MainForm
        '
        Me.AcceptButton = Me.Button_Down
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(827, 450)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.amodv)
        Me.Controls.Add(Me.Button_Down)
        Me.Controls.Add(Me.valorderfalse)
        Me.Controls.Add(Me.valorderin)
        Me.Name = "MainForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button_Down As Button
    Friend WithEvents valorderfalse As Label
    Friend WithEvents valorderin As Label
    Friend WithEvents DataSet1 As Object
    Friend WithEvents DataTable1BindingSource As BindingSource
    Friend WithEvents StateValue As Object
    Friend WithEvents CurrentItem As Object
    Friend WithEvents amodv As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label7 As Label
End Class
End Namespace
