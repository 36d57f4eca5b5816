Imports System.Reflection
Imports System.Windows.Forms
Imports Xunit

' One class, so that no two tests have forms open at once.
Public Class Form1Tests

    ' Runs action while a WinForms timer hands every open form to check.
    Private Shared Sub WhileRunning(action As Action, check As Action(Of Form))
        ' Tick only fires while a message loop is pumping inside action, and 100 ms gives the
        ' forms time to appear before they are checked.
        Using timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick, Sub()
                                       ' ToList copies OpenForms first, because check closes forms
                                       ' and would otherwise change the collection mid-loop.
                                       For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                           check(f)
                                       Next
                                   End Sub
            timer.Start()
            action()
        End Using
    End Sub

    <Fact>
    Public Sub StartOpensForm1()
        Dim opened As Form = Nothing
        ' The entry point gets an empty argument array; opened ends up holding the last form the
        ' timer saw.
        WhileRunning(Sub() GetType(Form1).Assembly.EntryPoint.Invoke(Nothing, {New String() {}}),
                     Sub(f)
                         opened = f
                         f.Close()
                     End Sub)
        Assert.IsType(Of Form1)(opened)
    End Sub

    <Fact>
    Public Sub RegistrarShowsSelectionStartThenEnd()
        Dim first As New Date(2026, 3, 9), last As New Date(2026, 3, 12)
        Dim texts As New List(Of String)
        Using form As New Form1()
            ' The form is shown so its controls exist before the selection is set.
            form.Show()
            CType(form.Controls("MonthCalendar1"), MonthCalendar).SelectionRange = New SelectionRange(first, last)
            WhileRunning(Sub() CType(form.Controls("BRegistrar"), Button).PerformClick(),
                         Sub(f)
                             ' Only the dialogs the button opens are collected, not the form under
                             ' test.
                             If f Is form Then Return
                             texts.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                             f.Close()
                         End Sub)
        End Using
        ' Exactly two dialogs must appear, start date before end date, both in the current
        ' culture's short format.
        Assert.Equal({first.ToShortDateString(), last.ToShortDateString()}, texts)
    End Sub
End Class
