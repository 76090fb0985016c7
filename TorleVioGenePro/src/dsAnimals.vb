Partial Class dsAnimals

    Partial Public Class AnimalsDataTable

    End Class

End Class
