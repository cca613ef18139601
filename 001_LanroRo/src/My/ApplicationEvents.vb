Namespace My

    Partial Friend Class MyApplication

        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As ApplicationServices.StartupEventArgs) Handles Me.Startup
            SetDateFormat()
        End Sub

        ''' <summary>
        ''' frmMain_Load sets the short date format dd-MMM-yy in the Windows registry, which Mono does
        ''' not read, and the code formats and parses its dates with that pattern: the program's
        ''' culture gets the same short date pattern, with the English month names that the parsing
        ''' expects.
        ''' </summary>
        Friend Shared Sub SetDateFormat()
            Dim culture = CType(Globalization.CultureInfo.CurrentCulture.Clone(), Globalization.CultureInfo)
            culture.DateTimeFormat.ShortDatePattern = "dd-MMM-yy"
            culture.DateTimeFormat.AbbreviatedMonthNames = Globalization.CultureInfo.InvariantCulture.DateTimeFormat.AbbreviatedMonthNames
            culture.DateTimeFormat.AbbreviatedMonthGenitiveNames = Globalization.CultureInfo.InvariantCulture.DateTimeFormat.AbbreviatedMonthGenitiveNames
            Threading.Thread.CurrentThread.CurrentCulture = culture
            Globalization.CultureInfo.DefaultThreadCurrentCulture = culture
        End Sub
    End Class
End Namespace
