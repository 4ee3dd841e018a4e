Class MyGekoClass
End Class
