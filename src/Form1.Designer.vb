<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ListBox_Palaavras_chave = New System.Windows.Forms.ListBox()
        Me.ListBox_Emails_Capturados = New System.Windows.Forms.ListBox()
        Me.ListBox_ListaDeBusca = New System.Windows.Forms.ListBox()
        Me.Button_Parar = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'ListBox_Palaavras_chave
        '
        Me.ListBox_Palaavras_chave.Location = New System.Drawing.Point(12, 12)
        Me.ListBox_Palaavras_chave.Name = "ListBox_Palaavras_chave"
        Me.ListBox_Palaavras_chave.Size = New System.Drawing.Size(160, 225)
        Me.ListBox_Palaavras_chave.TabIndex = 0
        '
        'ListBox_Emails_Capturados
        '
        Me.ListBox_Emails_Capturados.Location = New System.Drawing.Point(178, 12)
        Me.ListBox_Emails_Capturados.Name = "ListBox_Emails_Capturados"
        Me.ListBox_Emails_Capturados.Size = New System.Drawing.Size(160, 225)
        Me.ListBox_Emails_Capturados.TabIndex = 1
        '
        'ListBox_ListaDeBusca
        '
        Me.ListBox_ListaDeBusca.Location = New System.Drawing.Point(344, 12)
        Me.ListBox_ListaDeBusca.Name = "ListBox_ListaDeBusca"
        Me.ListBox_ListaDeBusca.Size = New System.Drawing.Size(160, 225)
        Me.ListBox_ListaDeBusca.TabIndex = 2
        '
        'Button_Parar
        '
        Me.Button_Parar.Location = New System.Drawing.Point(429, 245)
        Me.Button_Parar.Name = "Button_Parar"
        Me.Button_Parar.Size = New System.Drawing.Size(75, 23)
        Me.Button_Parar.TabIndex = 3
        Me.Button_Parar.Text = "Parar"
        Me.Button_Parar.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(516, 280)
        Me.Controls.Add(Me.Button_Parar)
        Me.Controls.Add(Me.ListBox_ListaDeBusca)
        Me.Controls.Add(Me.ListBox_Emails_Capturados)
        Me.Controls.Add(Me.ListBox_Palaavras_chave)
        Me.Name = "Form1"
        Me.Text = "BuscaEmails"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ListBox_Palaavras_chave As ListBox
    Friend WithEvents ListBox_Emails_Capturados As ListBox
    Friend WithEvents ListBox_ListaDeBusca As ListBox
    Friend WithEvents Button_Parar As Button
End Class
