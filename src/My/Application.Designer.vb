Namespace My
    Partial Friend Class MyApplication
        ' The program starts with FrmMain as its main form; it ends when that form closes.
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.LensCalu.FrmMain
        End Sub
    End Class
End Namespace
