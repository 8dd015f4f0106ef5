' Windows form for registering a company. On load it fills three typed datasets through their
' table adapters and puts the cursor in the CNPJ box. The save button reads thirteen text boxes
' and merges four address boxes into one street string. It stops if any box is empty; otherwise it
' sends the values, plus the text of lblIdAdmin on MDIprincipal, to Configuracoes.ModuloEmpresa.
' On success the boxes are cleared with apaga.
Imports System.Windows.Forms
Public Class FrmEmpresa

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim c As New Configuracoes
        Dim cnpj As String
        Dim ie As String
        Dim nome As String
        Dim Logradouro As String
        Dim bairro As String
        Dim cidade As String
        Dim cep As String
        Dim uf As String
        Dim telefonecomercial As String
        Dim telefoneCelular As String
        Dim inserido As Boolean

        cnpj = Me.txtcnpj.Text
        ie = Me.txtie.Text
        nome = Me.txtnome.Text
        ' Joins type, street, complement and number with single spaces in that order; for example
        ' "Rua", "Flores", "Apto 2" and "10" give "Rua Flores Apto 2 10".
        Logradouro = Me.txtlogradouro.Text + " " + Me.txtendereco.Text + " " + Me.txtenderecocomplemento.Text + " " + Me.txtendereconumero.Text
        bairro = Me.txtbairro.Text
        cidade = Me.txtcidade.Text
        cep = Me.txtcep.Text
        uf = Me.txtuf.Text
        telefonecomercial = Me.txttelefonecomercial.Text
        telefoneCelular = Me.txttelefonecelular.Text

        ' Tests only for an exactly empty string, so a box holding just spaces passes. The
        ' complement is required like every other box.
        If Me.txtcnpj.Text = "" Or Me.txtie.Text = "" Or Me.txtnome.Text = "" Or Me.txtlogradouro.Text = "" Or Me.txtendereco.Text = "" Or Me.txtenderecocomplemento.Text = "" Or Me.txtendereconumero.Text = "" Or Me.txtbairro.Text = "" Or Me.txtcidade.Text = "" Or Me.txtcep.Text = "" Or Me.txtuf.Text = "" Or Me.txttelefonecomercial.Text = "" Or Me.txttelefonecelular.Text = "" Then
            MsgBox("Preencha todos os campos", MsgBoxStyle.Exclamation, "Validação de Campos")
            Exit Sub
        Else
            ' The user id sent with the record is whatever text that label on the main MDI form
            ' currently shows.
            Dim usu As String = MDIprincipal.lblIdAdmin.Text
            inserido = c.ModuloEmpresa(cnpj, ie, nome, Logradouro, bairro, cidade, cep, uf, telefonecomercial, telefoneCelular, usu)
            If inserido = True Then
                MsgBox("Cadastrado Realizado com sucesso", MsgBoxStyle.Information, "Cadastro")
                apaga()
            Else
                ' On failure the boxes are left filled so the user can correct and resubmit.
                MsgBox("Arquivo Não Cadastrado com sucesso", MsgBoxStyle.Information, "Cadastro")
            End If
        End If
    End Sub
    ''' <summary>
    ''' Clears the same thirteen boxes that the save check requires. It is called only after a
    ''' successful insert.
    ''' </summary>
    Public Sub apaga()

        txtcnpj.Text = ""
        txtie.Text = ""
        txtnome.Text = ""
        txtlogradouro.Text = ""
        txtendereco.Text = ""
        txtenderecocomplemento.Text = ""
        txtendereconumero.Text = ""
        txtbairro.Text = ""
        txtcidade.Text = ""
        txtcep.Text = ""
        txtuf.Text = ""
        txttelefonecomercial.Text = ""
        txttelefonecelular.Text = ""
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Hide keeps this form instance alive, so any unsaved text is still there when the form is
        ' shown again.
        Hide()
    End Sub

    Private Sub txtie_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtie.KeyPress

    End Sub

    Private Sub txtie_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtie.TextChanged

    End Sub

    Private Sub txtcnpj_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles txtcnpj.MaskInputRejected

    End Sub

    Private Sub txtcep_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtcep.KeyPress

    End Sub

    Private Sub txtcep_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles txtcep.MaskInputRejected

    End Sub

    Private Sub FrmEmpresa_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.TbTipoLogradouroTableAdapter.Fill(Me.DataSet6.tbTipoLogradouro)
        Me.LocalidadesTableAdapter.Fill(Me.DataSet2.Localidades)
        Me.TbCidadeTableAdapter.Fill(Me.DataSet3.tbCidade)
        txtcnpj.Focus()
    End Sub
End Class
