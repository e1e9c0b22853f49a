Namespace My
    ' Uygulama çatısı açılışta ana pencere olarak Form1'i yaratır.
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.BaTTaK.Form1
        End Sub
    End Class
End Namespace
