Partial Class reports_dataset

End Class
