Partial Class dsInstruments
    Partial Class dtWeatherDataTable
    End Class
End Class
