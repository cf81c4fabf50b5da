''' <summary>
''' Main.Cars2 is the only instance. No member of it is used yet: the car names themselves are
''' kept in Main.Cars.
''' </summary>
Public Class clsCars
End Class
