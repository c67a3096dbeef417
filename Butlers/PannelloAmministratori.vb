''' <summary>
''' Administrators tab: the six phone numbers allowed to control the unit and the access password.
''' </summary>
Public Class PannelloAmministratori

    ''' <summary>
    ''' The six number boxes in slot order.
    ''' </summary>
    Private ReadOnly Property Caselle As TextBox()
        Get
            Return {TextBoxAmministratore1, TextBoxAmministratore2, TextBoxAmministratore3,
                    TextBoxAmministratore4, TextBoxAmministratore5, TextBoxAmministratore6}
        End Get
    End Property

    Public Property Password As String
        Get
            Return TextBoxPassword.Text
        End Get
        Set(value As String)
            TextBoxPassword.Text = value
        End Set
    End Property

    ''' <summary>
    ''' Get: one entry per non-empty box, in box order, with an empty Nome. Set: fills the boxes in
    ''' order with the first six numbers and clears the others.
    ''' </summary>
    Public Property UtentiAmministratori As ButlerLibrary.ClassButlerSettings.Users
        Get
            Dim utenti As New ButlerLibrary.ClassButlerSettings.Users
            For Each t In Caselle
                If t.Text <> "" Then utenti.Add(t.Text, "")
            Next
            Return utenti
        End Get
        Set(value As ButlerLibrary.ClassButlerSettings.Users)
            Dim t = Caselle
            For i = 0 To t.Length - 1
                If value IsNot Nothing AndAlso i < value.Count Then
                    t(i).Text = value(i).Numero
                Else
                    t(i).Text = ""
                End If
            Next
        End Set
    End Property

    Public WriteOnly Property _LINGUA As Resources.ResourceManager
        Set(value As Resources.ResourceManager)
            LabelMain.Text = value.GetString("String301")
            LabelDescrizione.Text = value.GetString("String302")
            LabelAmministratore1.Text = value.GetString("String303")
            LabelAmministratore2.Text = value.GetString("String304")
            LabelAmministratore3.Text = value.GetString("String305")
            LabelAmministratore4.Text = value.GetString("String306")
            LabelAmministratore5.Text = value.GetString("String307")
            LabelAmministratore6.Text = value.GetString("String308")
            LabelTitle2.Text = value.GetString("String309")
            LabelPassword.Text = value.GetString("String310")
        End Set
    End Property
End Class
