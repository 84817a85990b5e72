Namespace My
    
    Partial Friend Class MyApplication
        
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Ch5_Update_DB_One_Table.vehicleForm
        End Sub
    End Class
End Namespace
