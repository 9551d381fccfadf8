Public Class BCR
    Public Property OffsetDistance As Integer

    Public Property HorizontalViewingAngle As Integer

    Public Property VerticalViewingAngle As Integer

    Public Property MinWorkingDistance As Integer

    Public Property TbFovh As TextBox

    Public Property TbFovv As TextBox

    Public Property TbWD As TextBox

    Public Property HorizontalPixels As Integer

    Public Property VerticalPixels As Integer

    Public Property MaxFocusDistance1D As Integer

    Public Property MaxFocusDistance2D As Integer

    ''' <summary>
    ''' Arguments are untyped, as in Lens: d0, the two viewing angles in degrees, the minimum
    ''' working distance, the three text boxes, the pixel pair and the 1D and 2D focus limits.
    ''' </summary>
    Public Sub New(d0, HAngle, VAngle, MinWD, tb1, tb2, tb3, Hpix, Vpix, MaxFocus1D, MaxFocus2D)
        OffsetDistance = d0
        HorizontalViewingAngle = HAngle
        VerticalViewingAngle = VAngle
        MinWorkingDistance = MinWD
        TbFovh = tb1
        TbFovv = tb2
        TbWD = tb3
        HorizontalPixels = Hpix
        VerticalPixels = Vpix
        MaxFocusDistance1D = MaxFocus1D
        MaxFocusDistance2D = MaxFocus2D
    End Sub
End Class

Public Class BCReaders
    ''' <summary>
    ''' One shared list for the whole program; Add keeps duplicates.
    ''' </summary>
    Public Shared BCRList As New List(Of BCR)

    Public Shared Sub Add(reader As BCR)
        BCRList.Add(reader)
    End Sub
End Class
