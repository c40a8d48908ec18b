''' <summary>
''' Tests the stop dialog against Form1's saved lists by seeding two list files, showing Form1 so
''' its Load reads them, then clicking the dialog's buttons and checking list counts and file
''' contents. Contagens gives keyword, captured email and search list counts, in that order.
''' </summary>
Public Class pararenvioTests
    Implements IDisposable

    Public Sub New()
        ' Form1 uses relative file names, so a unique temp directory per test keeps tests from
        ' sharing files.
        Environment.CurrentDirectory = System.IO.Directory.CreateDirectory(System.IO.Path.Combine(System.IO.Path.GetTempPath(), Guid.NewGuid().ToString())).FullName
        System.IO.File.WriteAllLines("lista_palavra_chave.txt", {"python", "mono"})
        System.IO.File.WriteAllLines("lista_gerada.txt", {"lista1", "lista2", "lista3"})
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Clearing the default instances makes the next test get a new Form1, whose Load reads the
        ' files again.
        My.Forms.pararenvio = Nothing
        My.Forms.Form1 = Nothing
    End Sub

    Private Shared Function Contagens() As Integer()
        Return {Form1.ListBox_Palaavras_chave.Items.Count, Form1.ListBox_Emails_Capturados.Items.Count, Form1.ListBox_ListaDeBusca.Items.Count}
    End Function

    Private Shared Sub ClicaOk()
        Form1.Show()
        Form1.ListBox_Emails_Capturados.Items.Add("a@b.com")
        ' ClicaOk runs inside the other domain, so counts are passed back through domain data.
        AppDomain.CurrentDomain.SetData("antes", Contagens())
        pararenvio.Show()
        ' The queued close runs only once a modal loop pumps messages, so PerformClick can return.
        Form1.BeginInvoke(New Action(Sub() Application.OpenForms(2).Close())) 'Fecha o aviso do Catch
        pararenvio.Button1.PerformClick()
        AppDomain.CurrentDomain.SetData("depois", Contagens())
    End Sub

    <Fact>
    Public Sub Ok_apaga_as_listas_e_os_arquivos()
        ' Em outro dominio o Restart lança NotSupportedException, que o Catch do botão mostra
        Dim dominio = AppDomain.CreateDomain("ok", Nothing, AppDomain.CurrentDomain.SetupInformation)
        dominio.DoCallBack(AddressOf ClicaOk)
        ' Before the click: 2 keywords, the 1 added email and 3 lists.
        Assert.Equal({2, 1, 3}, dominio.GetData("antes"))
        Assert.Equal({0, 0, 0}, dominio.GetData("depois"))
        AppDomain.Unload(dominio)
        Assert.Equal("", System.IO.File.ReadAllText("lista_palavra_chave.txt"))
        Assert.Equal("", System.IO.File.ReadAllText("lista_gerada.txt"))
    End Sub

    <Fact>
    Public Sub Cancelar_fecha_sem_apagar()
        Form1.Show()
        Dim dialogo = pararenvio
        dialogo.Show()
        dialogo.Button2.PerformClick()
        Assert.True(dialogo.IsDisposed)
        Assert.Equal({2, 0, 3}, Contagens())
        Assert.Equal({"python", "mono"}, System.IO.File.ReadAllLines("lista_palavra_chave.txt"))
        Assert.Equal({"lista1", "lista2", "lista3"}, System.IO.File.ReadAllLines("lista_gerada.txt"))
    End Sub

    <Fact>
    Public Sub Load_sem_arquivo_deixa_a_lista_vazia()
        System.IO.File.Delete("lista_palavra_chave.txt")
        Form1.Show()
        ' Load's Exists check skips the deleted keyword file, so only the 3 lists load.
        Assert.Equal({0, 0, 3}, Contagens())
    End Sub
End Class
