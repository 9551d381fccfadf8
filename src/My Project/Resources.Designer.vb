Namespace My.Resources

    ''' <summary>
    ''' The strongly typed resources of the program: the form's three pictures, read from
    ''' Resources.resx beside this file.
    ''' </summary>
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("BarcodeLensCalculator.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property b_3128677() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("b_3128677"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Screenshot_1() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Screenshot_1"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Screenshot_21() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Screenshot_21"), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
