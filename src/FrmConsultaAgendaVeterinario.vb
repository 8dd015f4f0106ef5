''' <summary>
''' Shows the veterinarian appointments for the date picked on the calendar, limited to the
''' administrator id shown on the main MDI form. The user can narrow the list to one veterinarian,
''' see an entry's details and delete entries. The grid is filled by either CarregaGrid (every
''' veterinarian) or carregaagendaatendente (one veterinarian). Each of these sets filtroAtendente
''' so that deleta can reload the same view afterwards. Entering a grid cell runs carregaDescrição,
''' which reads the row id from column 0 and fills the detail text boxes. Every data call goes
''' through a new Configuracoes instance.
''' </summary>
Public Class FrmConsultaAgendaVeterinario
    ''' <summary>
    ''' True while the grid shows the single-veterinarian view. The two loaders set it, and deleta
    ''' reads it to choose which loader to rerun.
    ''' </summary>
    Private filtroAtendente As Boolean
    Private Sub FrmConsultaAgenda_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        CarregaGrid()
        carregaatendente()

    End Sub
    Public Sub carregaatendente()

        Dim gconfvet As New Configuracoes
        Dim gidadmin As String = MDIprincipal.lblIdAdmin.Text

        ' Both DisplayMember and ValueMember are Nome, so the combo's Text is the name that
        ' carregaagendaatendente sends as its filter.
        txtaten.DataSource = gconfvet.BuscaVeterinario(gidadmin).WelroRenTbVeterinario

        txtaten.DisplayMember = "Nome"

        txtaten.ValueMember = "Nome"
    End Sub
    Sub CarregaGrid()
        Dim clsGV As New Configuracoes
        filtroAtendente = False
        ' Only the start of the calendar selection is used, turned into a string, so a multi-day
        ' range still loads a single day.
        Dim gconfiguracaao As String = MonthCalendar1.SelectionRange.Start
        Dim gidadmin As String = MDIprincipal.lblIdAdmin.Text

        With gv

            .DataSource = clsGV.CarregaAgendaVeterinario(gconfiguracaao, gidadmin).WelroRentbAgendaVeterinario
            ' The layout is set by column position. Column 0 is the id read by carregaDescrição
            ' and deleta, and carregaagendaatendente repeats this same layout, so a change in the
            ' returned column order must be made in both places.
            .Columns(0).Width = 35
            .Columns(0).HeaderText = "ID"
            .Columns(1).Visible = False
            .Columns(1).DefaultCellStyle.Format = "hh:mm"
            .Columns(2).Width = 130
            .Columns(3).Width = 80
            .Columns(3).DefaultCellStyle.Format = "HH:mm"
            .Columns(4).Width = 140
            .Columns(5).Width = 80


        End With
        ' The row count is compared as text. For example, 3 rows show "3" and the panel stays
        ' visible, while 0 rows hide it.
        Me.lbltotal.Text = gv.Rows.Count.ToString
        If Me.lbltotal.Text = "0" Then
            Me.Panel3.Visible = False
        Else
            Me.Panel3.Visible = True

        End If


    End Sub

    Private Sub MonthCalendar1_DateSelected(sender As System.Object, e As System.Windows.Forms.DateRangeEventArgs) Handles MonthCalendar1.DateSelected

        ' Selecting a date always reloads the unfiltered view, which resets filtroAtendente to
        ' False even if a veterinarian filter was active.
        CarregaGrid()

    End Sub
    Sub carregaDescrição()

        Dim clscardescricao As New Configuracoes
        Dim gidu As String = gv.CurrentRow.Cells(0).Value.ToString
        Dim gsitu As String
        Dim gatendente As String
        Dim gpet As String
        Dim graca As String
        Dim cad = clscardescricao.CarregaDescricaoAgendaVeterinario(gidu)
        ' The details come from fields on the same Configuracoes instance that ran
        ' CarregaDescricaoAgendaVeterinario, so they must be read from that instance after the
        ' call.
        gsitu = clscardescricao.gdescricaoAgendaVeterinario
        gatendente = clscardescricao.gatendenteAgendaVeterinario
        gpet = clscardescricao.gpetAgendaVeterinario
        graca = clscardescricao.gracaAgendaVeterinario
        ' The text boxes change only when the lookup returns True; otherwise they keep the
        ' previous row's values.
        If cad = True Then

            txtdescricao.Text = gsitu
            txtatendente.Text = gatendente
            txtpet.Text = gpet
            txtraca.Text = graca


        End If

    End Sub
    Private Sub gv_CellClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles gv.CellClick

    End Sub

    Private Sub gv_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles gv.CellContentClick

    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' The appointment form is opened before this form is disposed and closed.
        frmAgendaVeterinario.Show()
        Dispose()
        Close()
    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        Dispose()
        Close()
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        deleta()
    End Sub
    Public Sub deleta()

        Dim opcao As Integer
        opcao = MsgBox("Deseja Excluir este item ?", MsgBoxStyle.YesNo, "Excluir")
        ' MsgBox returns 6 for Yes, so any other answer leaves the grid untouched.
        If opcao = 6 Then

            Dim cldel As New Configuracoes
            Dim gidu As String = gv.CurrentRow.Cells(0).Value.ToString
            Dim cad = cldel.DeletaAgendaVeterinario(gidu)
            If cad = True Then

                MsgBox("Cadastro Excluido com Sucesso", MsgBoxStyle.Exclamation, "Excluir")
                ' The reload keeps the veterinarian filter when one is active.
                If filtroAtendente Then
                    carregaagendaatendente()
                Else
                    CarregaGrid()
                End If
                ' Only the description is cleared here; the other detail boxes keep their values
                ' until the next cell entry.
                txtdescricao.Text = ""

            End If

        End If

    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        carregaagendaatendente()

    End Sub
    Public Sub carregaagendaatendente()

        Dim clscargrid As New Configuracoes
        ' Marks the filtered view before loading, so a later deletion reloads with the same
        ' veterinarian.
        filtroAtendente = True
        Dim gconfiguracaao As String = MonthCalendar1.SelectionRange.Start
        Dim gconfiguraca As String = txtaten.Text
        Dim gidadmin As String = MDIprincipal.lblIdAdmin.Text


        With gv

            .DataSource = clscargrid.CarregaAgendaAtendenteVeterinario(gconfiguracaao, gconfiguraca, gidadmin).WelroRentbAgendaVeterinario
            .Columns(0).Width = 35
            .Columns(0).HeaderText = "ID"
            .Columns(1).Visible = False
            .Columns(1).DefaultCellStyle.Format = "hh:mm"
            .Columns(2).Width = 130
            .Columns(3).Width = 80
            .Columns(3).DefaultCellStyle.Format = "HH:mm"
            .Columns(4).Width = 140
            .Columns(5).Width = 80


        End With

        Me.lbltotal.Text = gv.Rows.Count.ToString
        If Me.lbltotal.Text = "0" Then
            Me.Panel3.Visible = False

        Else


            Me.Panel3.Visible = True

        End If

    End Sub

    ''' <summary>
    ''' Runs whenever a cell becomes current, so the detail boxes follow the grid's current row.
    ''' </summary>
    Private Sub gv_CellEnter(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles gv.CellEnter

        carregaDescrição()

    End Sub

    Private Sub MonthCalendar1_DateChanged(sender As System.Object, e As System.Windows.Forms.DateRangeEventArgs) Handles MonthCalendar1.DateChanged

    End Sub


    Private Sub Panel1_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint

    End Sub

    Private Sub Label5_Click(sender As System.Object, e As System.EventArgs) Handles Label5.Click

    End Sub
End Class
