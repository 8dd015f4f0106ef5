''' <summary>
''' Shows daily production for a cash register and plan in a grid, and on load looks up today's open
''' cash register. Load runs BuscaDataCaixa, which calls a lookup on a Configuracoes object and then
''' copies that object's properties into form fields. The button rebuilds the grid from the form's
''' text boxes and the main MDI form's admin id.
''' </summary>
Public Class FrmSomaProducaoDiaria
    Dim cr As New Configuracoes
    Dim NomeCaixa As String
    Dim DataSistema As String
    Dim flgStatusCaixa As String
    Dim horaSistema As String
    Dim idNumero As String

    Dim DATAHOJE As String = Format(Now, "ddMMyyyy")
    ''' <summary>
    ''' Read once when the form is created, converting the main form's label text to Integer.
    ''' </summary>
    Dim IdResp As Integer = MDIprincipal.lblReferenciaCaixa.Text

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        carregaGrid()
    End Sub

    Public Sub carregaGrid()
        Dim plano As String = cboplano.Text
        Dim caixa As String = txtNomeCaixa.Text
        Dim idadmin As String = MDIprincipal.lblIdAdmin.Text
        gv.DataSource = cr.BuscaProducaoDiaria(caixa, plano, idadmin).WelroRenTbSessaoVendasDiaria

    End Sub

    Sub BuscaDataCaixa()
        Dim DataSistema As String
        Dim caixaAberto As Boolean

        Dim cr As New Configuracoes 'Estancia a classe a qual quero usar
        Dim agencia_id As String = MDIprincipal.lblIdAdmin.Text

        DataSistema = Format(Now, "ddMMyyyy")
        caixaAberto = cr.BuscaCaixaAbertoNOVO(DataSistema, IdResp, agencia_id)
        ' These properties are read only after BuscaCaixaAbertoNOVO, so they hold that call's
        ' results.
        NomeCaixa = cr.gNomeCaixa
        DataSistema = cr.gIdDataCaixa
        flgStatusCaixa = cr.gFlgStatusCaixa
        horaSistema = cr.ghoraCaixa
        idNumero = cr.gidNumeroCaixa
    End Sub

    Private Sub FrmSomaProducaoDiaria_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call BuscaDataCaixa()
    End Sub

End Class
