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
        OffsetDistance = CType(d0, Integer)
        HorizontalViewingAngle = CType(HAngle, Integer)
        VerticalViewingAngle = CType(VAngle, Integer)
        MinWorkingDistance = CType(MinWD, Integer)
        TbFovh = CType(tb1, TextBox)
        TbFovv = CType(tb2, TextBox)
        TbWD = CType(tb3, TextBox)
        HorizontalPixels = CType(Hpix, Integer)
        VerticalPixels = CType(Vpix, Integer)
        MaxFocusDistance1D = CType(MaxFocus1D, Integer)
        MaxFocusDistance2D = CType(MaxFocus2D, Integer)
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
