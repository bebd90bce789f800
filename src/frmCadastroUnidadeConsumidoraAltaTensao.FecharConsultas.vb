' Handles two button clicks on this form: one closes it, the other starts PesquisarPontoNotavel
' for the form.
Imports System.Data.OleDb
Imports ADODB
Imports Falcon_Sup
Imports System.Globalization.NumberFormatInfo

Partial Public Class frmCadastroUnidadeConsumidoraAltaTensao
    Inherits System.Windows.Forms.Form

    Private Sub btFechar_Click(sender As Object, e As EventArgs) Handles btFechar.Click
        Me.Close()
    End Sub

    Private Sub btLocalizaPontoNotavel_Click(sender As Object, e As EventArgs) Handles btLocalizaPontoNotavel.Click
        ' Passes this form, the "LocalizarPontoNotavel" string and an empty third argument.
        PesquisarPontoNotavel(Me, "LocalizarPontoNotavel", "")
    End Sub

End Class
