Class MyGeckoClass
End Class
