Namespace My

    'A inicialização da aplicação: FormPrincipal é o formulário principal.
    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.ZalsaVan_rev._3.FormPrincipal
        End Sub
    End Class

End Namespace
