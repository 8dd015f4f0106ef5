' Main MDI parent window that hosts child forms and arranges them with LayoutMdi. Its window class
' style removes the close button. ShowNewForm creates blank children, titled from a counter field
' that increases on every call. On closing, it shows a notice and runs carregaBackup, then
' disposes the tray icon and ends the program. Resolução places Panel4 relative to the primary
' screen's width.
Partial Public Class MDIprincipal
    Inherits System.Windows.Forms.Form

    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            ' Adding the Win32 CS_NOCLOSE bit disables the title-bar close button and the
            ' system-menu Close item; the Or keeps the base class's other style bits.
            Const CS_NOCLOSE As Integer = &H200
            cp.ClassStyle = cp.ClassStyle Or CS_NOCLOSE
            Return cp
        End Get
    End Property

    Private Sub ShowNewForm(sender As Object, e As EventArgs)
        Dim ChildForm As New System.Windows.Forms.Form
        ChildForm.MdiParent = Me
        ' The counter is raised before it is used, so the first child is titled "Window 1".
        ' Closing children never lowers it, so titles keep counting upward.
        m_ChildFormNumber += 1
        ChildForm.Text = "Window " & m_ChildFormNumber
        ChildForm.Show()
    End Sub

    Private Sub OpenFile(sender As Object, e As EventArgs)
        Dim OpenFileDialog As New OpenFileDialog
        OpenFileDialog.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        OpenFileDialog.Filter = "Text Files (*.txt)|*.txt|All Files (*.*)|*.*"

        If (OpenFileDialog.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK) Then
            Dim FileName As String = OpenFileDialog.FileName
        End If
    End Sub

    Private Sub SaveAsToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Dim SaveFileDialog As New SaveFileDialog
        SaveFileDialog.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        SaveFileDialog.Filter = "Text Files (*.txt)|*.txt|All Files (*.*)|*.*"

        If (SaveFileDialog.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK) Then
            Dim FileName As String = SaveFileDialog.FileName
        End If
    End Sub

    Private Sub ExitToolsStripMenuItem_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub

    Private Sub CascadeToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Me.LayoutMdi(MdiLayout.Cascade)
    End Sub

    Private Sub TileVerticalToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Me.LayoutMdi(MdiLayout.TileVertical)
    End Sub

    Private Sub TileHorizontalToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Me.LayoutMdi(MdiLayout.TileHorizontal)
    End Sub

    Private Sub ArrangeIconsToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Me.LayoutMdi(MdiLayout.ArrangeIcons)
    End Sub

    Private Sub CloseAllToolStripMenuItem_Click(sender As Object, e As EventArgs)
        ' Close all child forms of the parent.
        For Each ChildForm As Form In Me.MdiChildren
            ChildForm.Close()
        Next
    End Sub

    Private Sub MDIprincipal_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed


    End Sub

    Private Sub MDIprincipal_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' MsgBox is modal, so carregaBackup starts only after the user dismisses the notice.
        MsgBox("Sistema Está Fazendo Backup das Informações)", MsgBoxStyle.Information, "Finalização das Atividades do Sistema")
        carregaBackup()
        ' The tray icon is disposed first so it does not linger in the notification area. End then
        ' stops the process at once, so FormClosed handlers do not run.
        NotifyIcon1.Dispose()
        End

    End Sub

    Sub Resolução()
        'Detecta automaticamente a resolução de tela do pc
        Dim Screen As Screen
        Dim Width As Integer
        Dim Height As Integer

        ' Store screen.width and screen.height in a variables
        Width = Screen.PrimaryScreen.Bounds.Width
        Height = Screen.PrimaryScreen.Bounds.Height

        ' This puts Panel4 300 pixels left of the primary screen's right edge, at y=25; on a
        ' 1920-wide screen x becomes 1620.
        Width = Width - 300
        Panel4.Location = New Point(Width, 25)

    End Sub
    Sub GravaSessao()

    End Sub

    Private Sub MDIprincipal_Invalidated(sender As Object, e As InvalidateEventArgs) Handles Me.Invalidated

    End Sub
End Class
