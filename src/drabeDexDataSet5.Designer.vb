''' <summary>
''' Only its adapter type is used (InventoryWarningForm creates one and calls nothing on it).
''' </summary>
Partial Public Class drabeDexDataSet5
    Inherits DataSet
End Class

Namespace drabeDexDataSet5TableAdapters

    Public Class HWXXTableAdapter
        Inherits TableAdapterBase
    End Class
End Namespace
