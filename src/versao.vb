''' <summary>
''' Form that shows the application's own version in LBLVERSAO as soon as it loads, and closes
''' itself when Button2 is clicked.
''' </summary>
Public Class versao

    Private Sub versao_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Versao()
    End Sub

    ''' <summary>
    ''' Reads Environment.Version, the version of the .NET runtime rather than of this application,
    ''' and shows each part in its own message box.
    ''' </summary>
    Sub Teste_1()
        'You application .NET VERSION
        Dim myVersion As Version = Environment.Version
        'Show your version on messagebox
        MessageBox.Show("Build: " & myVersion.Build.ToString)
        MessageBox.Show("Master: " & myVersion.Major.ToString)
        MessageBox.Show("Minor: " & myVersion.Minor.ToString)
        MessageBox.Show("Revision: " & myVersion.Revision.ToString)
    End Sub

    Sub Versao()
        Dim infoVersao As Version = My.Application.Info.Version
        Me.LBLVERSAO.Text = "Vr " & CStr(infoVersao.Major) & "." & CStr(infoVersao.Minor) & " " & "(Vr. " & CStr(infoVersao.Build) & "." & CStr(infoVersao.Revision) & ")"
        infoVersao = Nothing
    End Sub

    Private Sub Panel1_Paint(sender As Object, e As PaintEventArgs) Handles Panel1.Paint

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
        MyBase.Dispose()
    End Sub

    Private Sub LBLVERSAO_Click(sender As Object, e As EventArgs) Handles LBLVERSAO.Click

    End Sub
End Class
