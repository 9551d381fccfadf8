''' <summary>
''' Holds one lens's numeric parameters, minimum working distance, pixel counts and three TextBoxes;
''' Lenses appends every added lens to one shared list.
''' </summary>
Public Class Lens
    Public Property ParameterA As Double

    Public Property ParameterB As Double

    Public Property MinWorkingDistance As Double

    Public Property TbFovh As TextBox

    Public Property TbFovv As TextBox

    Public Property TbWD As TextBox

    Public Property HorizontalPixels As Integer

    Public Property VerticalPixels As Integer

    ''' <summary>
    ''' Untyped arguments are converted on assignment, so a value that cannot convert throws
    ''' InvalidCastException here.
    ''' </summary>
    Public Sub New(A, B, MinWD, tb1, tb2, tb3, Hpix, Vpix)
        ParameterA = A
        ParameterB = B
        MinWorkingDistance = MinWD
        TbFovh = tb1
        TbFovv = tb2
        TbWD = tb3
        HorizontalPixels = Hpix
        VerticalPixels = Vpix
    End Sub


End Class

Public Class Lenses
    Public Shared LensList As New List(Of Lens)
    Public Shared Sub Add(lns As Lens)
        LensList.Add(lns)

    End Sub
End Class
