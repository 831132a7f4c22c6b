Namespace ZalsaVan_rev._3
Partial Class BANCO_DE_DADOS
    Partial Class ENT_LAMADataTable

    End Class

    Partial Class ENT_MICRODataTable
    End Class

End Class
End Namespace
