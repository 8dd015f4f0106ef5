Imports WelroRen

''' <summary>
''' Pet record and vet agenda screens (tenants 801-804), through their handlers. The screens reach
''' FrmPronturarioPet, FrmAdicionaVacina … and MDIprincipal through VB's default instances.
''' </summary>
Public Class PetScreensTests
    Inherits ProgramTest

    <Fact>
    Public Sub PetRegisteredFoundByNameAndDeleted()
        Dim cr As New Configuracoes
        ' The tenant's only customer, created before the screens open, so that the pet form can
        ' start on it.
        Assert.True(cr.ModuloCadastrarCliente("", "", "Marta Lobo", #1/2/1970#, "", "", "", "", "", "", "", "", "", "801"))
        Ui.Run(Sub()
                   LogIn("801")
                   Forms.FrmPronturarioPet.Show()
                   ' Button1 opens the pet form's default instance, which the next line takes.
                   Ui.Click(Forms.FrmPronturarioPet.Button1)
                   Dim pet = Forms.FrmPet
                   ' The pet form starts on the tenant's single customer.
                   Assert.Equal("Marta Lobo", pet.cbocliente.Text)
                   pet.txtnomePet.Text = "Thor"
                   Ui.Click(pet.Button1)
                   ' Saving with a name but no species, breed or sex is refused.
                   Assert.Contains("Selecione a espécie, a raça e o sexo", Ui.Messages)
                   pet.cboEspecie.Text = "Cães"
                   pet.cboRaca.Text = "Labrador"
                   pet.cboSexo.Text = "Macho"
                   pet.txtnascimetno.Value = #3/4/2020#
                   Ui.Click(pet.Button1)
                   Assert.Contains("Cadastro Realizado com Sucesso !", Ui.Messages)
                   ' After the save, the record screen shows the new pet and its owner.
                   Assert.Equal("Thor", Forms.FrmPronturarioPet.cbopet.Text)
                   Assert.Equal("Marta Lobo", Forms.FrmPronturarioPet.txtproprietario.Text)
                   Ui.Click(pet.Button2)
                   ' The record screen is closed before the search screen is opened.
                   Forms.FrmPronturarioPet.Close()

                   Dim consulta As New frmconsultapet
                   consulta.Show()
                   ' Part of the name is enough for the search to find the pet.
                   consulta.txtnome.Text = "Th"
                   Ui.Click(consulta.Button5)
                   Assert.Equal(1, consulta.GV.Rows.Count)
                   Assert.Equal("Labrador", consulta.txtraca.Text)
                   ' Only the date part is compared, since the picker's value also carries a time.
                   Assert.Equal(#3/4/2020#, consulta.txtnascimetno.Value.Date)
                   ' Sets the delete confirmation's answer to Yes before the click raises it.
                   Ui.AnswerYes(consulta)
                   Ui.Click(consulta.Button1)
                   Assert.Contains("Cadastro Excluido com Sucesso", Ui.Messages)
                   Assert.Equal(0, consulta.GV.Rows.Count)
                   consulta.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub VaccineRecordAndPrescriptionShownInThePetsRecord()
        Dim cr As New Configuracoes
        ' One pet with its owner, stored for tenant 802, so that the record screen opens on it.
        Assert.True(cr.CadastraPet("Mimi", "Gatos", "Siamês", "0", "Femea", #5/6/2019#, "Rui Dias", "", 802))
        Ui.Run(Sub()
                   LogIn("802")
                   Dim record = Forms.FrmPronturarioPet
                   record.Show()
                   Assert.Equal("Rui Dias", record.txtproprietario.Text)

                   ' Each of the three buttons opens a form prefilled with the current pet. Saving
                   ' there adds a row that the record screen then shows.
                   Ui.Click(record.Button2)
                   Assert.Equal("Mimi", Forms.FrmAdicionaVacina.txtpet.Text)
                   Forms.FrmAdicionaVacina.txtvacina.Text = "V4"
                   Forms.FrmAdicionaVacina.txtdose.Text = "1"
                   Ui.Click(Forms.FrmAdicionaVacina.Button6)

                   Ui.Click(record.Button3)
                   Forms.FrmAdicionaProntuario.txtProntuario.Text = "Otite leve"
                   Ui.Click(Forms.FrmAdicionaProntuario.Button6)

                   Ui.Click(record.Button4)
                   Forms.FrmReceituario.txtProntuario.Text = "Otite"
                   Forms.FrmReceituario.txtMedicacao.Text = "Gotas 2x ao dia"
                   Ui.Click(Forms.FrmReceituario.Button6)

                   Assert.Equal("V4", record.gvVacina.Rows(0).Cells("Vacina").Value)
                   ' The vaccine is dated on the day it is saved.
                   Assert.Equal(Date.Today, CDate(record.gvVacina.Rows(0).Cells("Data").Value))
                   Assert.Equal("Otite leve", record.gvProntuario.Rows(0).Cells("Prontuario").Value)
                   Assert.Equal("Gotas 2x ao dia", record.gvReceituario.Rows(0).Cells("Medicacao").Value)
                   record.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub AppointmentListedForItsDayAndAttendantThenDeleted()
        Dim cr As New Configuracoes
        Assert.True(cr.ModuloCadastrarCliente("", "", "Lia Prado", #1/2/1970#, "", "", "", "", "", "", "", "", "", "803"))
        Assert.True(cr.ModuloCadastroFuncionario("", "", "Dra. Ana", "", "", "", "", "", "", "", "", "", "Sim", "", "803"))
        Assert.True(cr.ModuloCadastroFuncionario("", "", "Dr. Caio", "", "", "", "", "", "", "", "", "", "Sim", "", "803"))
        Assert.True(cr.cadastrarCategoriaAgendaVeterinario("Consulta", 80D, 803))
        ' One customer, two attendants, one category and one appointment at 09:00 with the second
        ' attendant, all for today.
        Assert.True(cr.CadastraAgendaVeterinario(Date.Today, "Lia Prado", Date.Today.AddHours(9), "Dr. Caio", "Consulta", "Bob", "", "", 803))
        Ui.Run(Sub()
                   LogIn("803")
                   Forms.FrmConsultaAgendaVeterinario.Show()
                   Ui.Click(Forms.FrmConsultaAgendaVeterinario.Button1)
                   Dim novo = Forms.frmAgendaVeterinario
                   novo.Show()
                   ' The new appointment goes to the first attendant at 14:30 (14.5 hours after
                   ' midnight). Customer and category are left unset and end up as the tenant's
                   ' only customer and only category.
                   novo.cboatendente.SelectedValue = "Dra. Ana"
                   novo.txthora.Value = Date.Today.AddHours(14.5)
                   novo.txtpet.Text = "Rex"
                   novo.txtdescricao.Text = "Retorno"
                   Ui.Click(novo.Button1)
                   Assert.Contains("Cadastrado Realizado com sucesso", Ui.Messages)

                   Dim agenda = Forms.FrmConsultaAgendaVeterinario
                   ' Both of today's appointments are counted.
                   Assert.Equal("2", agenda.lbltotal.Text)
                   agenda.txtaten.SelectedValue = "Dra. Ana"
                   Ui.Click(agenda.Button4)
                   ' Filtering by attendant leaves only the new appointment.
                   Assert.Equal("1", agenda.lbltotal.Text)
                   Assert.Equal("Lia Prado", agenda.gv.Rows(0).Cells("Cliente").Value)
                   ' The time column is compared as it is displayed, not as it is stored.
                   Assert.Equal("14:30", agenda.gv.Rows(0).Cells("Hora").FormattedValue)
                   Assert.Equal("Consulta", agenda.gv.Rows(0).Cells("Categoria").Value)
                   ' The description box follows the selected row.
                   Assert.Equal("Retorno", agenda.txtdescricao.Text)

                   Ui.AnswerYes(agenda)
                   Ui.Click(agenda.Button2)
                   Assert.Contains("Cadastro Excluido com Sucesso", Ui.Messages)
                   ' The filtered list is empty after the delete.
                   Assert.Equal("0", agenda.lbltotal.Text)
                   agenda.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub CategoryWithPriceAddedAndDeleted()
        Ui.Run(Sub()
                   LogIn("804")
                   Dim f As New FrmCadastraCategoriaAgendaVeterinario
                   f.Show()
                   f.txttipopagamento.Text = "Banho"
                   ' A comma decimal, read back below as 45,5.
                   f.txtvalor.Text = "45,50"
                   Ui.Click(f.Button1)
                   Assert.Contains("Cadastrado Realizado com sucesso", Ui.Messages)
                   ' One category is listed for tenant 804.
                   Assert.Equal("1", f.lbltotal.Text)
                   Assert.Equal("Banho", f.gv.Rows(0).Cells("Categoria").Value)
                   Assert.Equal(45.5D, CDec(f.gv.Rows(0).Cells("Valor").Value))
                   Ui.AnswerYes(f)
                   ' Button3 deletes the selected category once the preset Yes confirms it, which
                   ' empties the list.
                   Ui.Click(f.Button3)
                   Assert.Equal("0", f.lbltotal.Text)
                   f.Close()
               End Sub)
    End Sub
End Class
