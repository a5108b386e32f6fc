Namespace Dashboard.Main
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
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
        Me.Btn_Cancel = New System.Windows.Forms.Button()
        Me.Lbl_Titel = New System.Windows.Forms.Label()
        Me.Lbl_Rechner = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Btn_Cancel
        '
        Me.Btn_Cancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_Cancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 48.0!, System.Drawing.FontStyle.Bold)
        Me.Btn_Cancel.ForeColor = System.Drawing.Color.Black
        Me.Btn_Cancel.Location = New System.Drawing.Point(155, 333)
        Me.Btn_Cancel.Name = "Btn_Cancel"
        Me.Btn_Cancel.Size = New System.Drawing.Size(557, 74)
        Me.Btn_Cancel.TabIndex = 92
        Me.Btn_Cancel.Text = "Ok"
        Me.Btn_Cancel.UseVisualStyleBackColor = False
        '
        'Lbl_Titel
        '
        Me.Lbl_Titel.Font = New System.Drawing.Font("Microsoft Sans Serif", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Titel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Lbl_Titel.Location = New System.Drawing.Point(43, 136)
        Me.Lbl_Titel.Name = "Lbl_Titel"
        Me.Lbl_Titel.Size = New System.Drawing.Size(724, 155)
        Me.Lbl_Titel.TabIndex = 91
        Me.Lbl_Titel.Text = "..."
        '
        'Lbl_Rechner
        '
        Me.Lbl_Rechner.BackColor = System.Drawing.Color.White
        Me.Lbl_Rechner.Dock = System.Windows.Forms.DockStyle.Top
        Me.Lbl_Rechner.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Rechner.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Rechner.Location = New System.Drawing.Point(0, 0)
        Me.Lbl_Rechner.Name = "Lbl_Rechner"
        Me.Lbl_Rechner.Size = New System.Drawing.Size(800, 40)
        Me.Lbl_Rechner.TabIndex = 90
        Me.Lbl_Rechner.Text = "..."
        Me.Lbl_Rechner.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(800, 450)
        Me.ControlBox = False
        Me.Controls.Add(Me.Btn_Cancel)
        Me.Controls.Add(Me.Lbl_Titel)
        Me.Controls.Add(Me.Lbl_Rechner)
        Me.Name = "MainForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Btn_Cancel As System.Windows.Forms.Button
    Friend WithEvents Lbl_Titel As System.Windows.Forms.Label
    Friend WithEvents Lbl_Rechner As System.Windows.Forms.Label

End Class
End Namespace
