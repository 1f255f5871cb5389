Namespace My

    Partial Friend Class MyApplication

        ' Mono's cs-CZ culture has an empty NaN symbol, so an empty text box would count as a number
        ' (IsNumeric("") = True); .NET Framework's cs-CZ has "NaN".
        Private Sub MyApplication_Startup(sender As Object, e As ApplicationServices.StartupEventArgs) Handles Me.Startup
            Dim kultura = CType(Threading.Thread.CurrentThread.CurrentCulture.Clone(), Globalization.CultureInfo)
            If kultura.NumberFormat.NaNSymbol = "" Then kultura.NumberFormat.NaNSymbol = "NaN"
            Threading.Thread.CurrentThread.CurrentCulture = kultura
            Globalization.CultureInfo.DefaultThreadCurrentCulture = kultura
            ' Mono ends the program on an error in an event handler; .NET Framework shows this dialog.
            AddHandler Windows.Forms.Application.ThreadException, Sub(s, a)
                                                                       If New Windows.Forms.ThreadExceptionDialog(a.Exception).ShowDialog() = Windows.Forms.DialogResult.Abort Then Windows.Forms.Application.Exit()
                                                                   End Sub
        End Sub
    End Class
End Namespace
