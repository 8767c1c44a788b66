Partial Class dsDevFinanceiro


End Class
