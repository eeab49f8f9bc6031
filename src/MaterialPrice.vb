''' <summary>
''' Holds prices for scrap, rubber and glass plus five EMC and five BMC values, each stored as
''' Object.
''' </summary>
Public Class MaterialPrice
    Public Property Scrap
    Public Property Rubber
    Public Property Glass
    Public Property EMC1
    Public Property EMC2
    Public Property EMC3
    Public Property EMC4
    Public Property EMC5
    Public Property BMC1
    Public Property BMC2
    Public Property BMC3
    Public Property BMC4
    Public Property BMC5
End Class
