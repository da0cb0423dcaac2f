' Stand-in for the Krypton toolkit's form: a plain Windows Forms form whose caption shows
' TextExtra after Text (Text reads back the whole caption).
Public Enum PaletteMode
    Office2010Blue
End Enum

Public Class KryptonForm
    Inherits Form

    Private _text As String = ""
    Private _textExtra As String = ""

    Public Property PaletteMode As PaletteMode

    Public Overrides Property Text As String
        Get
            Return MyBase.Text
        End Get
        Set(value As String)
            _text = value
            MyBase.Text = _text & _textExtra
        End Set
    End Property

    Public Property TextExtra As String
        Get
            Return _textExtra
        End Get
        Set(value As String)
            _textExtra = value
            MyBase.Text = _text & _textExtra
        End Set
    End Property
End Class
