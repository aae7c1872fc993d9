Partial Class FormCompensation
End Class
