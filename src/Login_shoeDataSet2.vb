''' <summary>
''' HomeForm's Login_shoeDataSet2 holds the same Shoetable as Login_shoeDataSet.
''' </summary>
Public Class Login_shoeDataSet2
    Inherits Login_shoeDataSet
End Class
