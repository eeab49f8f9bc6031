''' <summary>
''' Holds a name, five engine and five body values, and door, window and tyre values, all as untyped
''' Object properties.
''' </summary>
Public Class GetCategory
    Public Property Name
    Public Property Engine1
    Public Property Engine2
    Public Property Engine3
    Public Property Engine4
    Public Property Engine5
    Public Property Body1
    Public Property Body2
    Public Property Body3
    Public Property Body4
    Public Property Body5
    Public Property Door
    Public Property Window
    Public Property Tyre
End Class
