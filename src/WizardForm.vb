''' <summary>
''' Gates a tabbed wizard so pages open in order: NowTab holds the furthest step reached, Selecting
''' cancels any later tab, and each step button raises NowTab before selecting its page.
''' </summary>
Public Class WizardForm

    Dim NowTab As Integer = 0
    
    Private Sub Wizard_Selecting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TabControlCancelEventArgs) Handles Wizard.Selecting
        ' With NowTab 1, tabs 0 and 1 stay reachable but tab 2 is cancelled.
        If e.TabPageIndex > NowTab Then
            e.Cancel = True
        End If
    End Sub

    Private Sub wizard_begin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles wizard_begin.Click
        ' Raised before SelectedIndex, whose change fires Selecting and would otherwise be
        ' cancelled.
        NowTab = 1
        Me.Wizard.SelectedIndex = NowTab
    End Sub

    Private Sub wizard_build_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles wizard_build.SelectedIndexChanged
        Me.wizard_get_step2.Enabled = True
    End Sub

    Private Sub wizard_get_step2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles wizard_get_step2.Click
        NowTab = 2
        Me.Wizard.SelectedIndex = NowTab
    End Sub


    Private Sub wizard_get_step3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles wizard_get_step3.Click
        NowTab = 3
        Me.Wizard.SelectedIndex = NowTab
    End Sub
End Class
