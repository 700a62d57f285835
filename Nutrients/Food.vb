''' <summary>
''' One item kept in a meal. The nutrient values are the scaled ones that Form1 shows, so they
''' are already the portion's.
''' </summary>
Public Class Food
    Dim Description As String
    Dim GMWeight As Double
    Dim GMWeightDescription As String
    Dim KCal As Double
    Dim Carbohydrates As Double
    Dim Fiber As Double
    Dim FatSat As Double
    Dim FatMono As Double
    Dim FatPoly As Double
    Dim Cholesterol As Double
    Dim Fraction As Double

    Public Sub New(Description As String, GMWeight As Double, GMWeightDescription As String, KCal As Double, Carbohydrates As Double, Fiber As Double, FatSat As Double, FatMono As Double, FatPoly As Double, Cholesterol As Double, Fraction As Double)
        Me.Description = Description
        Me.GMWeight = GMWeight
        Me.GMWeightDescription = GMWeightDescription
        Me.KCal = KCal
        Me.Carbohydrates = Carbohydrates
        Me.Fiber = Fiber
        Me.FatSat = FatSat
        Me.FatMono = FatMono
        Me.FatPoly = FatPoly
        Me.Cholesterol = Cholesterol
        Me.Fraction = Fraction
    End Sub

    Public Function GetDescription() As String
        Return Description
    End Function

    ' The grams of the portion: the standard weight times the fraction eaten.
    Public Function GetGMWeight() As Double
        Return GMWeight * Fraction
    End Function

    Public Function GetKCal() As Double
        Return KCal
    End Function

    Public Function GetCarbohydrates() As Double
        Return Carbohydrates
    End Function

    Public Function GetFiber() As Double
        Return Fiber
    End Function

    Public Function GetFatSat() As Double
        Return FatSat
    End Function

    Public Function GetFatMono() As Double
        Return FatMono
    End Function

    Public Function GetFatPoly() As Double
        Return FatPoly
    End Function

    Public Function GetCholesterol() As Double
        Return Cholesterol
    End Function
End Class
