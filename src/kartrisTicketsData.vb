Partial Class kartrisTicketsData
End Class
