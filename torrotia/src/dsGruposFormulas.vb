Partial Class dsGruposFormulas
End Class
