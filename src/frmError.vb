Public Class frmError

    Private _errors As Exception

    ''' <summary>
    ''' The exception to show: its message, and its details below.
    ''' </summary>
    Public Property Errors() As Exception
        Get
            Return _errors
        End Get
        Set(ByVal value As Exception)
            _errors = value
            lblMessage.Text = value.Message
            txtDetails.Text = value.ToString()
        End Set
    End Property

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.Close()
    End Sub

End Class
