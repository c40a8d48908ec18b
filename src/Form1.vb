Public Class Form1
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If System.IO.File.Exists("lista_palavra_chave.txt") Then
            ListBox_Palaavras_chave.Items.AddRange(System.IO.File.ReadAllLines("lista_palavra_chave.txt")) 'Carrega as palavras chave salvas
        End If

        If System.IO.File.Exists("lista_gerada.txt") Then
            ListBox_ListaDeBusca.Items.AddRange(System.IO.File.ReadAllLines("lista_gerada.txt")) 'Carrega o nome das listas salvas
        End If
    End Sub

    Private Sub Button_Parar_Click(sender As Object, e As EventArgs) Handles Button_Parar.Click
        pararenvio.Show() 'Abre tela de parar processo
    End Sub
End Class
