Partial Class kartrisCategoriesData
End Class
