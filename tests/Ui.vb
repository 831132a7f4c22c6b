Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Starts the program as its own start does and drives it as a user would.</summary>
Public Module Ui

    Friend Const Oculto As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance

    ''' <summary>Runs the program's start (My.MyApplication.OnCreateMainForm) and shows the main form.</summary>
    Public Function AbrirPrograma() As FormPrincipal
        Dim tipo As Type = GetType(FormPrincipal).Assembly.GetType("ZalsaVan_rev._3.My.MyApplication")
        Dim app As Object = Activator.CreateInstance(tipo, True)
        tipo.GetMethod("OnCreateMainForm", Oculto).Invoke(app, Nothing)
        Dim f As FormPrincipal = CType(tipo.GetProperty("MainForm", Oculto Or BindingFlags.Public).GetValue(app), FormPrincipal)
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>Brings a control into view as a user would, clicking each tab that holds it.</summary>
    Public Sub Mostrar(controle As Control)
        Dim c As Control = controle
        While c IsNot Nothing
            If TypeOf c Is TabPage Then CType(c.Parent, TabControl).SelectedTab = CType(c, TabPage)
            c = c.Parent
        End While
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Runs acao and answers each modal window it opens, as a user would: a message box is
    ''' closed with OK and its text is returned; a file dialog gets the next name of arquivos
    ''' typed in and confirmed, or is cancelled when none is left.
    ''' </summary>
    Public Function Responder(acao As Action, ParamArray arquivos() As String) As List(Of String)
        Dim mensagens As New List(Of String)
        Dim fila As New Queue(Of String)(arquivos)
        Dim atendidas As New HashSet(Of Form)
        Dim relogio As New Timer() With {.Interval = 50}
        AddHandler relogio.Tick,
            Sub()
                For Each janela As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                    If Not janela.Modal OrElse Not janela.Visible OrElse Not atendidas.Add(janela) Then Continue For
                    Dim texto As FieldInfo = janela.GetType().GetField("msgbox_text", Oculto)
                    If texto IsNot Nothing Then
                        mensagens.Add(CStr(texto.GetValue(janela)))
                        janela.DialogResult = DialogResult.OK
                    ElseIf janela.GetType().Name = "DialogForm" Then
                        Dim dialogo As Object = janela.GetType().GetField("owner", Oculto).GetValue(janela)
                        If fila.Count = 0 Then
                            CType(GetType(FileDialog).GetField("cancelButton", Oculto).GetValue(dialogo), Button).PerformClick()
                        Else
                            CType(GetType(FileDialog).GetField("fileNameComboBox", Oculto).GetValue(dialogo), ComboBox).Text = fila.Dequeue()
                            CType(GetType(FileDialog).GetField("openSaveButton", Oculto).GetValue(dialogo), Button).PerformClick()
                        End If
                    End If
                Next
            End Sub
        relogio.Start()
        Try
            acao()
        Finally
            relogio.Dispose()
        End Try
        Return mensagens
    End Function

End Module
