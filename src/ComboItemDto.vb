''' <summary>
''' Pairs a stored value with its display text; both are set once in the constructor and only read
''' afterwards.
''' </summary>
Public Class ComboItemDto

  Private ValueField As Object
  Private DisplayField As String

  Public Sub New(ByVal Value As Object, ByVal Display As String)
    Me.ValueField = Value
    Me.DisplayField = Display
  End Sub

  Public ReadOnly Property Value As Object
    Get
      Return Me.ValueField
    End Get
  End Property

  Public ReadOnly Property Display As String
    Get
      Return Me.DisplayField
    End Get
  End Property

End Class
