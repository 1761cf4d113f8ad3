Public Class SummaryForm

End Class
