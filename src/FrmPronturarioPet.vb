''' <summary>
''' The pet's record: pick a pet, see its vaccines, record entries and prescriptions, and open the
''' screens that add them. Those screens refresh this one through its default instance
''' (FrmPronturarioPet.carregavacina …), so it is opened as FrmPronturarioPet.Show().
''' </summary>
Public Class FrmPronturarioPet

    Private Sub FrmPronturarioPet_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        carregapet()
    End Sub

    ''' <summary>
    ''' Public so other screens can reload the pet list; DisplayMember and ValueMember are set
    ''' before DataSource so the combo binds with them.
    ''' </summary>
    Public Sub carregapet()
        Dim t As New Configuracoes
        Dim id As String = MDIprincipal.lblIdAdmin.Text
        cbopet.DisplayMember = "Nome"
        cbopet.ValueMember = "IdNumero"
        cbopet.DataSource = t.BuscaPet(id).WelroRenTbpet
        carregadados()
    End Sub

    ''' <summary>
    ''' Owner, species and breed of the chosen pet, then its three lists.
    ''' </summary>
    Sub carregadados()
        ' SelectedItem is a row of the bound pet table, or Nothing when the account has no pets,
        ' which blanks the fields.
        Dim linha As DataRowView = cbopet.SelectedItem
        If linha Is Nothing Then
            txtproprietario.Text = ""
            txtespecie.Text = ""
            txtraca.Text = ""
        Else
            txtproprietario.Text = linha("Cliente").ToString
            txtespecie.Text = linha("Especie").ToString
            txtraca.Text = linha("Raca").ToString
        End If
        ' The three lists are looked up by pet name and owner text, not by id, so txtproprietario
        ' must be filled before these calls.
        carregavacina()
        carregaProntuario()
        carregaReceituario()
    End Sub

    Public Sub carregavacina()
        Dim t As New Configuracoes
        gvVacina.DataSource = t.CarregaVacinaPet(cbopet.Text, txtproprietario.Text, MDIprincipal.lblIdAdmin.Text).WelroRenTbVacinaPet
        ' Columns are hidden and sized by position, so the loaded table's column order must stay
        ' fixed.
        gvVacina.Columns(0).Visible = False
    End Sub

    Public Sub carregaProntuario()
        Dim t As New Configuracoes
        gvProntuario.DataSource = t.CarregaProntuarioPet(cbopet.Text, txtproprietario.Text, MDIprincipal.lblIdAdmin.Text).WelroRenTbProntuarioPet
        gvProntuario.Columns(0).Visible = False
        gvProntuario.Columns(2).Width = 450
    End Sub

    Public Sub carregaReceituario()
        Dim t As New Configuracoes
        gvReceituario.DataSource = t.CarregaReceituarioPet(cbopet.Text, txtproprietario.Text, MDIprincipal.lblIdAdmin.Text).WelroRenTbReceituarioPet
        gvReceituario.Columns(0).Visible = False
        gvReceituario.Columns(2).Width = 230
        gvReceituario.Columns(3).Width = 230
    End Sub

    ''' <summary>
    ''' This event fires only on a user's pick, not when DataSource is set, so carregapet calls
    ''' carregadados itself.
    ''' </summary>
    Private Sub cbopet_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cbopet.SelectionChangeCommitted
        carregadados()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        FrmPet.Show()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' The adding screen gets the same two keys, pet name and owner, that the lists here filter
        ' by.
        FrmAdicionaVacina.txtpet.Text = cbopet.Text
        FrmAdicionaVacina.txtpropriedade.Text = txtproprietario.Text
        FrmAdicionaVacina.Show()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        FrmAdicionaProntuario.txtpet.Text = cbopet.Text
        FrmAdicionaProntuario.txtpropriedade.Text = txtproprietario.Text
        FrmAdicionaProntuario.Show()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        FrmReceituario.txtpet.Text = cbopet.Text
        FrmReceituario.txtpropriedade.Text = txtproprietario.Text
        FrmReceituario.Show()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Me.Close()
    End Sub
End Class
