Partial Class dsNapp
End Class
