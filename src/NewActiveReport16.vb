''' <summary>
''' Lists the maintrec rows (servdesc, servproc) of the VIN at the parent report's mileage.
''' </summary>
Public Class NewActiveReport16

End Class
