Public Class Form1
    Private Sub BRegistrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BRegistrar.Click
        ' Shows the selection's first day as a short date in the current culture's format.
        MessageBox.Show(MonthCalendar1.SelectionStart.ToShortDateString)
        ' Shows the last day, which matches the first when only one date is selected.
        MessageBox.Show(MonthCalendar1.SelectionEnd.ToShortDateString)
    End Sub
End Class
