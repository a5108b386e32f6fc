Namespace App

    Public Module Program

        ''' <summary>
        ''' Shows the dialogs one after another, each until its own button closes it.
        ''' </summary>
        <System.STAThread()>
        Public Sub Main()
            Application.EnableVisualStyles()
            Using form As New ControlPanel.MainForm()
                form.ShowDialog()
            End Using
            Using form As New Global.Dashboard.Main.MainForm()
                form.ShowDialog()
            End Using
            Using form As New MainForms.MainForm()
                form.ShowDialog()
            End Using
            Using form As New Dashboard.BindingGridForm()
                form.ShowDialog()
            End Using
        End Sub
    End Module
End Namespace
