Public Class SummaryForm2

End Class
