''' <summary>
''' Asks for the name and the link of a new row in the Download Manager.
''' </summary>
Public Class Download

    Public ReadOnly Property DescriptionText As String
        Get
            Return TextBox1.Text
        End Get
    End Property

    Public ReadOnly Property DownloadLink As String
        Get
            Return TextBox2.Text
        End Get
    End Property
End Class
