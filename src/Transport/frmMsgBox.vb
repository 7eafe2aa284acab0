Namespace Transport
Partial Public Class frmMsgBox
    Inherits System.Windows.Forms.Form

    Public Enum tipoFinestra
        Ok
        SiNo
    End Enum

    Public Enum defaultposition
        Si
        No
    End Enum

    ''' <summary>
    ''' Shows the text in a modal window, with OK or with Sì and No (the default one as asked).
    ''' Returns True for OK and Sì, False for No or when the window is closed otherwise.
    ''' </summary>
    Public Shared Function MostraMessaggio(ByVal testo As String, ByVal tipo As tipoFinestra, ByVal predefinito As defaultposition) As Boolean
        Using frm As New frmMsgBox
            frm.lblMessaggio.Text = testo
            frm.btnOk.Visible = (tipo = tipoFinestra.Ok)
            frm.btnSi.Visible = (tipo = tipoFinestra.SiNo)
            frm.btnNo.Visible = (tipo = tipoFinestra.SiNo)
            If tipo = tipoFinestra.Ok Then
                frm.AcceptButton = frm.btnOk
            ElseIf predefinito = defaultposition.Si Then
                frm.AcceptButton = frm.btnSi
            Else
                frm.AcceptButton = frm.btnNo
            End If
            frm.ActiveControl = CType(frm.AcceptButton, Control)
            Dim risposta As DialogResult = frm.ShowDialog()
            Return risposta = DialogResult.OK OrElse risposta = DialogResult.Yes
        End Using
    End Function

End Class
End Namespace
