''' <summary>
''' Lists the capacities row whose myear1..myear2 holds the year and whose bikeID is the model key.
''' </summary>
Public Class NewActiveReport11

End Class
