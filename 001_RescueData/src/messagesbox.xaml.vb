''' <summary>
''' Shows a message window whose three text blocks are filled from the msg, Header and FormName
''' properties when the window loads. The OK button closes it. Callers must set the properties
''' before showing the window.
''' </summary>
Public Class messagesbox

    Private _msg As String
    Public Property msg() As String
        Get
            Return _msg
        End Get
        Set(ByVal value As String)
            _msg = value
        End Set
    End Property
    Private _Header As String
    Public Property Header() As String
        Get
            Return _Header
        End Get
        Set(ByVal value As String)
            _Header = value
        End Set
    End Property
    Private _FormName As String
    Public Property FormName() As String
        Get
            Return _FormName
        End Get
        Set(ByVal value As String)
            _FormName = value
        End Set
    End Property

    ''' <summary>
    ''' The values are copied only once, so changing a property after loading leaves the text as it
    ''' was.
    ''' </summary>
    Private Sub Window_Loaded(ByVal sender As Object, ByVal e As System.Windows.RoutedEventArgs)
        txtformname.Text = FormName
        txtheader.Text = Header
        txtmsg.Text = msg
    End Sub

    Private Sub btnok_Click(sender As Object, e As System.Windows.RoutedEventArgs)
        Me.Close()
    End Sub
End Class
