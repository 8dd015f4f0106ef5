''' <summary>
''' Lists the pets tied to the admin id shown on MDIprincipal's lblIdAdmin label, either all of them
''' or filtered by name, and lets the user view or delete one. carregagv and carregaGvNome both bind
''' the WelroRenTbpet result of a Configuracoes query to GV and apply the same column layout.
''' GV_CellEnter copies the selected row into the detail fields, and deleta removes that row's pet
''' and then reloads the list. All three read cells by position, so columns 0 to 8 must keep this
''' order.
''' </summary>
Public Class frmconsultapet

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Dispose()
        Close()


    End Sub

    Private Sub txtcor_TextChanged(sender As Object, e As EventArgs) Handles txtcor.TextChanged

    End Sub

    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click

    End Sub

    ''' <summary>
    ''' The admin id is passed as the label's text, not as a number. Column 2 keeps its default
    ''' width. Columns(8) requires at least nine columns, or indexing throws
    ''' ArgumentOutOfRangeException.
    ''' </summary>
    Sub carregagv()
        Dim id As String
        id = MDIprincipal.lblIdAdmin.Text
        Dim t As New Configuracoes
        GV.DataSource = t.BuscaPet(id).WelroRenTbpet
        GV.Columns(0).Width = 30
        GV.Columns(0).HeaderText = "ID"
        GV.Columns(1).Width = 200
        GV.Columns(3).Width = 80
        GV.Columns(4).Width = 80
        GV.Columns(5).Width = 80
        GV.Columns(6).Width = 80
        GV.Columns(7).Width = 200
        GV.Columns(8).Width = 400

    End Sub
    Private Sub frmconsultapet_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        carregagv()


    End Sub

    Private Sub GV_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles GV.CellContentClick

    End Sub

    ''' <summary>
    ''' The guard skips both an empty grid and the blank new-row placeholder, which has no data to
    ''' copy. Cell 0, the id, is not shown in a field; deleta reads it from the grid instead.
    ''' </summary>
    Private Sub GV_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles GV.CellEnter

        If GV.CurrentRow Is Nothing OrElse GV.CurrentRow.IsNewRow Then Exit Sub
        txtnomePet.Text = GV.CurrentRow.Cells(1).Value.ToString
        txtespecie.Text = GV.CurrentRow.Cells(2).Value.ToString
        txtraca.Text = GV.CurrentRow.Cells(3).Value.ToString
        txtcor.Text = GV.CurrentRow.Cells(4).Value.ToString
        txtsexo.Text = GV.CurrentRow.Cells(5).Value.ToString
        ' Mono's picker parses Text only in its own short format, so the date goes in as a Date.
        txtnascimetno.Value = CDate(GV.CurrentRow.Cells(6).Value)
        txtcliente.Text = GV.CurrentRow.Cells(7).Value.ToString
        txtobs.Text = GV.CurrentRow.Cells(8).Value.ToString

    End Sub

    Private Sub Panel1_Paint(sender As Object, e As PaintEventArgs) Handles Panel1.Paint

    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        carregaGvNome()
    End Sub

    ''' <summary>
    ''' Filters on txtnome's text and the admin id, then repeats carregagv's column layout so both
    ''' views look the same.
    ''' </summary>
    Sub carregaGvNome()

        Dim t As New Configuracoes
        Dim nome As String = txtnome.Text
        Dim idadmin As String = MDIprincipal.lblIdAdmin.Text

        GV.DataSource = t.BuscaPetNome(nome, idadmin).WelroRenTbpet
        GV.Columns(0).Width = 30
        GV.Columns(0).HeaderText = "ID"
        GV.Columns(1).Width = 200
        GV.Columns(3).Width = 80
        GV.Columns(4).Width = 80
        GV.Columns(5).Width = 80
        GV.Columns(6).Width = 80
        GV.Columns(7).Width = 200
        GV.Columns(8).Width = 400
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        deleta()
    End Sub
    ''' <summary>
    ''' The pet id comes from cell 0 of the current row. The list is reloaded only when DeletaPet
    ''' returns True. It reloads through carregagv, so a name filter applied by carregaGvNome is
    ''' dropped and every pet for the admin shows again.
    ''' </summary>
    Sub deleta()
        Dim resposta As Integer = MsgBox("Deseja Excluir este item ?", vbYesNo, "Excluir")
        If resposta = vbYes Then
            Dim t As New Configuracoes
            If GV.CurrentRow Is Nothing OrElse GV.CurrentRow.IsNewRow Then Exit Sub
            Dim idd As String = GV.CurrentRow.Cells(0).Value.ToString
            Dim apagar As Boolean = t.DeletaPet(idd)
            If apagar = True Then
                MsgBox("Cadastro Excluido com Sucesso", vbExclamation, "Excluir")
                carregagv()
            End If
        End If
    End Sub

    Private Sub Label6_Click(sender As Object, e As EventArgs) Handles Label6.Click

    End Sub

    Private Sub Label7_Click(sender As Object, e As EventArgs) Handles Label7.Click

    End Sub

    Private Sub Label8_Click(sender As Object, e As EventArgs) Handles Label8.Click

    End Sub

    Private Sub Label5_Click(sender As Object, e As EventArgs) Handles Label5.Click

    End Sub

    Private Sub Label9_Click(sender As Object, e As EventArgs) Handles Label9.Click

    End Sub

    Private Sub Label3_Click(sender As Object, e As EventArgs) Handles Label3.Click

    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click

    End Sub
End Class
