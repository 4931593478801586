Partial Class dsMominaDataTables
End Class
