' Stand-ins for the Krypton toolkit's panel, header, check box and button, each built on the
' Windows Forms control that does the same work.
Public Class KryptonPanel
    Inherits Panel
    Implements ISupportInitialize

    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements ISupportInitialize.EndInit
    End Sub
End Class

''' <summary>Values.Text is the text of the control that owns it.</summary>
Public Class TextValues
    Private ReadOnly _owner As Control

    Public Sub New(owner As Control)
        _owner = owner
    End Sub

    Public Property Text As String
        Get
            Return _owner.Text
        End Get
        Set(value As String)
            _owner.Text = value
        End Set
    End Property
End Class

Public Class HeaderValues
    Private ReadOnly _owner As Label
    Private _heading As String = ""
    Private _description As String = ""

    Public Sub New(owner As Label)
        _owner = owner
    End Sub

    Public Property Heading As String
        Get
            Return _heading
        End Get
        Set(value As String)
            _heading = value
            ShowText()
        End Set
    End Property

    Public Property Description As String
        Get
            Return _description
        End Get
        Set(value As String)
            _description = value
            ShowText()
        End Set
    End Property

    Private Sub ShowText()
        _owner.Text = _heading & " " & _description
    End Sub

    Public Property Image As Image
        Get
            Return _owner.Image
        End Get
        Set(value As Image)
            _owner.Image = value
        End Set
    End Property
End Class

Public Class KryptonHeader
    Inherits Label

    Public ReadOnly Property Values As HeaderValues

    Public Sub New()
        Values = New HeaderValues(Me)
        ImageAlign = ContentAlignment.MiddleLeft
        TextAlign = ContentAlignment.MiddleLeft
    End Sub
End Class

''' <summary>
''' Raises CheckStateChanged on every change of state, whether Checked, CheckState or a click
''' made it, and once for each change.
''' </summary>
Public Class KryptonCheckBox
    Inherits CheckBox

    Private _raisedState As CheckState = CheckState.Unchecked

    Public ReadOnly Property Values As TextValues

    Public Sub New()
        Values = New TextValues(Me)
        AutoSize = True
    End Sub

    Protected Overrides Sub OnCheckedChanged(e As EventArgs)
        MyBase.OnCheckedChanged(e)
        OnCheckStateChanged(e)
    End Sub

    Protected Overrides Sub OnCheckStateChanged(e As EventArgs)
        If CheckState = _raisedState Then Return
        _raisedState = CheckState
        MyBase.OnCheckStateChanged(e)
    End Sub
End Class

Public Class KryptonButton
    Inherits Button

    Public ReadOnly Property Values As TextValues

    Public Sub New()
        Values = New TextValues(Me)
    End Sub
End Class
