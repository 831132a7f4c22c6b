Imports System.Reflection

''' <summary>Starts the program as its own start does and drives it as a user would.</summary>
Public Module Ui

    ''' <summary>Runs the program's start (My.MyApplication.OnCreateMainForm) and shows the main form.</summary>
    Public Function AbrirPrograma() As FormPrincipal
        Dim tipo As Type = GetType(FormPrincipal).Assembly.GetType("ZalsaVan_rev._3.My.MyApplication")
        Dim app As Object = Activator.CreateInstance(tipo, True)
        tipo.GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(app, Nothing)
        Dim f As FormPrincipal = CType(tipo.GetProperty("MainForm", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).GetValue(app), FormPrincipal)
        f.Show()
        Application.DoEvents()
        Return f
    End Function

End Module
