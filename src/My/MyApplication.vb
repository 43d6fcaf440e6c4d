' On startup, switches the application to English culture, then overrides that culture's date and
' time patterns for later date formatting.
Namespace My
    Partial Class MyApplication
        Private Sub MyApplication_Startup(sender As Object, e As ApplicationServices.StartupEventArgs) Handles Me.Startup
            My.Application.ChangeCulture("en")
            My.Application.ChangeUICulture("en")
            ' These edits must follow ChangeCulture, since they modify the newly set culture
            ' object.
            My.Application.Culture.DateTimeFormat.ShortDatePattern = "MMMM dd, yyyy"
            My.Application.Culture.DateTimeFormat.LongDatePattern = "yyyy-MM-dd"
            My.Application.Culture.DateTimeFormat.LongTimePattern = "HH:mm:ss"
            My.Application.Culture.DateTimeFormat.ShortTimePattern = "HH:mm:ss"
        End Sub
    End Class
End Namespace
