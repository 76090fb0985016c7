Partial Class dsMatings

    Partial Class dsDPMatingsDataTable

    End Class

End Class
