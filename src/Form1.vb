Imports System.Text

''' <summary>
''' Window with an address search and a coordinate search; both build a map query URL and load it
''' into webb1.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Appends each filled field in the order street, city, state, postal code and skips empty
    ''' ones, so with all four empty only the base URL is opened. Example: "Av Paulista" and "Sao
    ''' Paulo" give "q=Av+Paulista,+Sao+Paulo,+".
    ''' </summary>
    Private Sub btnMapaEndereco_Click(sender As Object, e As System.EventArgs) _
     Handles btnMapaEndereco.Click

        If VerificaNavegador() Then
            Try
                Dim rua As String = String.Empty
                Dim cidade As String = String.Empty
                Dim estado As String = String.Empty
                Dim cep As String = String.Empty

                Dim sb As New StringBuilder()

                ' Usado para realizar uma Pesquisa no Google Maps
                sb.Append("http://maps.google.com/maps?q=")

                ' Caso exista uma Rua
                If txtRua.Text <> String.Empty Then
                    ' Substitui os " " por "+" deixar o texto da URL válido
                    rua = txtRua.Text.Replace(" ", "+")

                    ' cria uma url
                    sb.Append(rua + ",+")
                End If

                ' Caso exista uma Cidade
                If txtCidade.Text <> String.Empty Then
                    ' Substitui os " " por "+" deixar o texto da URL válido
                    cidade = txtCidade.Text.Replace(" ", "+")

                    ' cria uma url
                    sb.Append(cidade + ",+")
                End If

                ' Caso exista um Estado
                If txtEstado.Text <> String.Empty Then
                    ' Substitui os " " por "+" deixar o texto da URL válido
                    estado = txtEstado.Text.Replace(" ", "+")

                    ' cria uma url
                    sb.Append(estado + ",+")
                End If

                ' Caso exista um CEP
                If txtCep.Text <> String.Empty Then
                    ' The postal code gets no space replacement and no trailing separator, so it
                    ' must stay the last part appended.
                    cep = txtCep.Text

                    ' cria uma url
                    sb.Append(cep)

                End If

                ' abre o Google Maps no controle de navegacao web
                webb1.Navigate(sb.ToString)

            Catch ex As Exception
                ' Any exception from building the URL or navigating is shown to the user, so it
                ' does not escape the click handler.
                MessageBox.Show(ex.Message, "Não foi possível obter o Mapa")
            End Try
        Else
            ' navegador incompativel
            MessageBox.Show("O Naveador usado é Incompatível", "Aviso")
        End If

    End Sub

    Private Function VerificaNavegador() As Boolean
        Return True

    End Function

    ''' <summary>
    ''' Joins latitude and longitude with "%2C", the encoded comma; with the default texts the query
    ''' is "q=-23.5629%2C-46.6544".
    ''' </summary>
    Private Sub btnMapaCoordenadas_Click(sender As System.Object, e As System.EventArgs) _
     Handles btnMapaCoordenadas.Click

        If VerificaNavegador() Then

            If txtLatitude.Text = String.Empty Or txtLongitude.Text = String.Empty Then
                MessageBox.Show("Forneça os valores para a latitude e a longitude.", "Dados inválidos")
                Exit Sub
            End If
            Try
                Dim latitude As String = String.Empty
                Dim longitude As String = String.Empty
                Dim sb As New StringBuilder()

                ' Usado para realizar uma Pesquisa no Google Maps
                sb.Append("http://maps.google.com/maps?q=")

                ' Caso exista um valor para a latitude
                If txtLatitude.Text <> String.Empty Then
                    latitude = txtLatitude.Text
                    ' cria uma url
                    sb.Append(latitude + "%2C")
                End If

                ' Caso exista um valor para a longitude
                If txtLongitude.Text <> String.Empty Then
                    longitude = txtLongitude.Text
                    ' cria uma url
                    sb.Append(longitude)
                End If

                ' abre o Google Maps no controle de navegacao web
                webb1.Navigate(sb.ToString)
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Error")
            End Try
        Else
            ' navegador incompativel
            MessageBox.Show("O Naveador usado é Incompatível", "Aviso")
        End If

    End Sub

End Class
