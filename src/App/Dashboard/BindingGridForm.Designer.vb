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

End Class
End Namespace
