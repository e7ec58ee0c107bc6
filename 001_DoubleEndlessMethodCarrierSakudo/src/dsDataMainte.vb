Partial Class dsDataMainte
End Class
