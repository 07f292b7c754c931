Partial Class ds_lst
End Class
