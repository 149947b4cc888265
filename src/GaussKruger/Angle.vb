' Converts angles between degrees and radians by scaling with 180/π or its inverse.
Namespace GaussKruger
Module Angle
    Function toDeg(angle As Double) As Double
        angle = angle * (180 / Math.PI)
        Return angle
    End Function

    Function toRad(angle As Double) As Double
        angle = angle * (Math.PI / 180)
        Return angle
    End Function
End Module
End Namespace
