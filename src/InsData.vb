''' <summary>
''' Holds one repair record: vehicle and customer details, repairer, materials, prices, profit,
''' cost, an ID and engine and body damage values, all Object-typed.
''' </summary>
Public Class InsData
    Public Property Vehicle_Name
    Public Property Vehicle_Plate_Number
    Public Property Customer_Name
    Public Property TimeStamp
    Public Property Materials_Used
    Public Property Repaired_By
    Public Property Material_Price
    Public Property Profit
    Public Property Repair_Cost
    Public Property TID
    Public Property Engine_Damage
    Public Property Body_Damage
End Class
