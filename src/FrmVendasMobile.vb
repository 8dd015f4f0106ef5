' Empty form: its Load handler and btMedia_Click hold no code, and the click handler has no
' Handles clause.
Imports System.Data.Sql
Imports System.Data.SqlClient
Public Class FrmVendasMobile

    Private Sub FrmVendasMobile_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub


    Private Sub btMedia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
End Class
