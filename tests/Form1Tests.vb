Imports System.Reflection
Imports System.Runtime.Remoting.Messaging
Imports System.Runtime.Remoting.Proxies
Imports Xunit

''' <summary>
''' Each test opens Form1, fills its fields, clicks a button and reads the URL that webb1 hands on
''' to Mono's browser engine.
''' </summary>
Public Class Form1Tests

    <Fact>
    Public Sub MapaEnderecoComTodosOsCampos()
        Assert.Equal("http://maps.google.com/maps?q=Av+Paulista,+Sao+Paulo,+SP,+01310100",
                     UrlNavegada("btnMapaEndereco", ("txtRua", "Av Paulista"), ("txtCidade", "Sao Paulo"),
                                 ("txtEstado", "SP"), ("txtCep", "01310100")))
    End Sub

    <Fact>
    Public Sub MapaEnderecoVazioAbreSoAUrlBase()
        Assert.Equal("http://maps.google.com/maps?q=", UrlNavegada("btnMapaEndereco"))
    End Sub

    <Fact>
    Public Sub MapaCoordenadasComOsTextosPadrao()
        Assert.Equal("http://maps.google.com/maps?q=-23.5629%2C-46.6544", UrlNavegada("btnMapaCoordenadas"))
    End Sub

    <Fact>
    Public Sub MapaCoordenadasSemLongitudeSoAvisa()
        Assert.Equal("Dados inválidos", UrlNavegada("btnMapaCoordenadas", ("txtLongitude", "")))
    End Sub

    ''' <summary>
    ''' Returns, joined by spaces, the caption of each message box that the click shows (a timer
    ''' closes it) and each URL that it navigates to.
    ''' </summary>
    Private Shared Function UrlNavegada(botao As String, ParamArray campos() As (Nome As String, Texto As String)) As String
        Using form As New Form1(), avisos As New Timer With {.Interval = 100, .Enabled = True}
            form.Show()
            Dim urls As New List(Of String)
            AddHandler avisos.Tick, Sub()
                                        For Each aviso As Form In Application.OpenForms.Cast(Of Form).Where(Function(f) f IsNot form).ToList()
                                            urls.Add(aviso.Text)
                                            aviso.Close()
                                        Next
                                    End Sub
            Dim webHost As FieldInfo = GetType(WebBrowserBase).GetField("webHost", BindingFlags.Instance Or BindingFlags.NonPublic)
            webHost.SetValue(form.Controls.Find("webb1", True)(0), New Navegador(webHost.FieldType, urls).GetTransparentProxy())
            For Each campo In campos
                form.Controls.Find(campo.Nome, True)(0).Text = campo.Texto
            Next
            CType(form.Controls.Find(botao, True)(0), Button).PerformClick()
            Return String.Join(" ", urls)
        End Using
    End Function

    ''' <summary>
    ''' Stands in for Mono's browser engine: Navigation answers with a second proxy whose Go(url)
    ''' records url.
    ''' </summary>
    Private Class Navegador
        Inherits RealProxy

        Private ReadOnly urls As List(Of String)

        Public Sub New(tipo As Type, urls As List(Of String))
            MyBase.New(tipo)
            Me.urls = urls
        End Sub

        Public Overrides Function Invoke(msg As IMessage) As IMessage
            Dim chamada As IMethodCallMessage = msg
            Dim metodo As MethodInfo = chamada.MethodBase
            Dim retorno As Object = Nothing
            If metodo.Name = "get_Navigation" Then
                retorno = New Navegador(metodo.ReturnType, urls).GetTransparentProxy()
            ElseIf metodo.Name = "Go" Then
                urls.Add(chamada.GetArg(0))
            End If
            Return New ReturnMessage(retorno, Nothing, 0, chamada.LogicalCallContext, chamada)
        End Function
    End Class

End Class
