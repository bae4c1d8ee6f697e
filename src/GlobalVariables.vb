''' <summary>
''' Moments of the last infill-wall check, in kN·m, kept for its report: overturning (Ms, Mr) and
''' horizontal bending (Msd, Mrd).
''' </summary>
Module GlobalVariables
    Public Ms_global As Double
    Public Mr_global As Double
    Public Msd_global As Double
    Public Mrd_global As Double
End Module
