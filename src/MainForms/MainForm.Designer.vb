Namespace MainForms
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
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

    <Global.System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Private Sub InitializeComponent()
        Me.ActionButton = New System.Windows.Forms.Button()
        Me.StatusLabel = New System.Windows.Forms.Label()
        Me.TitleLabel = New System.Windows.Forms.Label()
        App.Support.LayoutHelper.SuspendLayout(Of System.Windows.Forms.Control)(Me, 129, 135)
        '
        'ActionButton
        '
        Caching.Helpers.CacheHelpers.ApplyButtonBackColor(Of System.Windows.Forms.ButtonBase)(Me.ActionButton, System.Drawing.Color.FromArgb(192, 0, 0), 19, 45)
        Caching.Helpers.CacheHelpers.SetControlFont(Of System.Drawing.Font, System.Windows.Forms.Control)(Me.ActionButton, New System.Drawing.Font("Impact", 48.0!, System.Drawing.FontStyle.Bold), ChrW(1013), 1012)
        App.Support.LayoutHelper.SetControlColor(Of System.Windows.Forms.Control)(Me.ActionButton, d4.StringFactory.o6(ChrW(872), ChrW(890)), ChrW(198), ChrW(143))
        ControlPanel.MainForm.SetControlLocation(Of System.Windows.Forms.Control)(Me.ActionButton, New System.Drawing.Point(155, 289), 562, 636)
        App.Support.NameHelper.SetControlName(Of String, System.Windows.Forms.Control)(Me.ActionButton, "ActionButton", 394, 407)
        ControlPanel.MainForm.SetControlSize(Of System.Windows.Forms.Control)(Me.ActionButton, New System.Drawing.Size(557, 74), 340, 379)
        Caching.Helpers.CacheHelpers.SetControlTabIndex(Of System.Windows.Forms.Control)(Me.ActionButton, 89, ChrW(487), 473)
        App.Support.EventBinder.SetButtonText(Of System.Windows.Forms.ButtonBase, String)(Me.ActionButton, "Yes", 956, ChrW(1023))
        Caching.Helpers.CacheHelpers.ConfigureButtonStyle(Of System.Windows.Forms.ButtonBase)(Me.ActionButton, False, 868, 780)
        '
        'StatusLabel
        '
        Caching.Helpers.CacheHelpers.SetControlFont(Of System.Drawing.Font, System.Windows.Forms.Control)(Me.StatusLabel, New System.Drawing.Font("Impact", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte)), ChrW(292), 293)
        App.Support.LayoutHelper.SetControlColor(Of System.Windows.Forms.Control)(Me.StatusLabel, System.Drawing.Color.FromArgb(192, 0, 0), ChrW(902), ChrW(975))
        ControlPanel.MainForm.SetControlLocation(Of System.Windows.Forms.Control)(Me.StatusLabel, New System.Drawing.Point(43, 92), 435, 509)
        App.Support.NameHelper.SetControlName(Of String, System.Windows.Forms.Control)(Me.StatusLabel, "StatusLabel", 425, 436)
        ControlPanel.MainForm.SetControlSize(Of System.Windows.Forms.Control)(Me.StatusLabel, New System.Drawing.Size(724, 155), 673, 654)
        Caching.Helpers.CacheHelpers.SetControlTabIndex(Of System.Windows.Forms.Control)(Me.StatusLabel, 88, ChrW(429), 403)
        App.Support.EventBinder.SetLabelText(Of String, System.Windows.Forms.Label)(Me.StatusLabel, "NO", 185, 185)
        '
        'TitleLabel
        '
        App.Support.LayoutHelper.SetControlColor(Of System.Windows.Forms.Control)(Me.TitleLabel, d4.StringFactory.o6(ChrW(1019), ChrW(1004)), "b"c, "*"c)
        Me.TitleLabel.Dock = System.Windows.Forms.DockStyle.Top
        Caching.Helpers.CacheHelpers.SetControlFont(Of System.Drawing.Font, System.Windows.Forms.Control)(Me.TitleLabel, New System.Drawing.Font(Caching.Helpers.CacheHelpers.ReadCachedString(Nothing, 3, 7L, 1521116953), 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte)), ChrW(185), 184)
        App.Support.LayoutHelper.SetControlColor(Of System.Windows.Forms.Control)(Me.TitleLabel, d4.StringFactory.o6(ChrW(583), ChrW(597)), ChrW(737), ChrW(680))
        ControlPanel.MainForm.SetControlLocation(Of System.Windows.Forms.Control)(Me.TitleLabel, New System.Drawing.Point(0, 0), 622, 544)
        App.Support.NameHelper.SetControlName(Of String, System.Windows.Forms.Control)(Me.TitleLabel, "TitleLabel", 347, 326)
        Me.TitleLabel.Size = New System.Drawing.Size(853, 40)
        Me.TitleLabel.TabIndex = 87
        Me.TitleLabel.Text = "Are you sure you want to change your password ?"
        Me.TitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(853, 419)
        Me.ControlBox = False
        Me.Controls.Add(Me.ActionButton)
        Me.Controls.Add(Me.StatusLabel)
        Me.Controls.Add(Me.TitleLabel)
        Me.Name = "MainForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ActionButton As System.Windows.Forms.Button
    Friend WithEvents StatusLabel As System.Windows.Forms.Label
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
End Class
End Namespace
