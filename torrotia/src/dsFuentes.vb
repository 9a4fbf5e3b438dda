Partial Class dsFuentes
End Class
