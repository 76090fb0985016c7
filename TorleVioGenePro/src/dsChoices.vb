Partial Class dsChoices
End Class
