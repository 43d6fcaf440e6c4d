''' <summary>
''' Runs the program's own startup on the test thread while a timer records and closes each open
''' form, which is what lets Run return. Only the main window may appear, and the culture the
''' program sets must print short dates as month name, day and year.
''' </summary>
Public Class StartTests
    Inherits WindowTest

    <Test>
    Public Sub StartShowsTheMainWindowInTheProgramsCulture()
        Dim shown As New List(Of String)
        Dim timer As New Timer() With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                    shown.Add(f.Name)
                    f.Close()
                Next
            End Sub
        timer.Start()
        VRS.My.MyProject.Application.Run({})
        timer.Dispose()
        Assert.That(shown, [Is].EqualTo({"frmMAIN"}))
        Assert.That(New Date(2017, 9, 12).ToShortDateString(), [Is].EqualTo("September 12, 2017"))
    End Sub
End Class
