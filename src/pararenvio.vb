''' <summary>
''' Asks before wiping the main window's data: OK empties Form1's keyword, captured-email and
''' search-list boxes, rewrites both list files from the emptied boxes and restarts, while CANCELAR
''' only closes.
''' </summary>
Public Class pararenvio
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close() 'Fecha tela de cancelar processo
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            Form1.ListBox_Palaavras_chave.Items.Clear() 'Apaga todas as palavras chave da lista 

            ' The box was cleared just above, so the loop writes nothing and the file is left
            ' empty.
            Dim objWriter As New System.IO.StreamWriter("lista_palavra_chave.txt")

            Dim cont1 As Integer

            For cont1 = 0 To Form1.ListBox_Palaavras_chave.Items.Count - 1
                objWriter.WriteLine(Form1.ListBox_Palaavras_chave.Items(cont1)) 'Salva todas palavras chave da lista 
            Next

            objWriter.Close() 'Fecha o arquivo de palavras chave 

            Form1.ListBox_Emails_Capturados.Items.Clear() 'Apaga todos emails listados 

            Form1.ListBox_ListaDeBusca.Items.Clear() 'Apaga todas as listas

            Dim objWriter2 As New System.IO.StreamWriter("lista_gerada.txt")
            Dim cont2 As Integer


            ' Count is zero after the Clear above, so this file also ends up empty.
            For cont2 = 0 To Form1.ListBox_ListaDeBusca.Items.Count - 1
                objWriter2.WriteLine(Form1.ListBox_ListaDeBusca.Items(cont2)) 'Salva o nome das listas, mesmo vazias no arquivo 
            Next

            objWriter2.Close() 'Fecha o arquivo de listas 

            ' Reached only if both files were written; otherwise the Catch shows the error.
            Application.Restart() 'Reinicia o programa 

        Catch ex As Exception
            MsgBox("Erro ao apagar os dados: " & ex.Message) 'Avisa que os arquivos não foram salvos
        End Try
    End Sub
End Class
