Option Explicit On
Option Strict On

Partial Class SeriesDataSet
	Partial Class SERIESDataTable

	End Class

End Class
