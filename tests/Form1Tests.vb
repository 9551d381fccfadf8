' The lists the form loads are Shared, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class Form1Tests
    ''' <summary>
    ''' Opens a form as the program does. LoadLenses and LoadLabels only append to the Shared
    ''' lists, so they are emptied first and hold just this form's rows.
    ''' </summary>
    Private Shared Function OpenForm() As Form1
        LensList.Clear()
        BCRList.Clear()
        LabelList.Clear()
        Dim form As New Form1()
        form.Show()
        Return form
    End Function

    <Fact>
    Public Sub StartShowsEveryRowInFieldOfViewMode()
        Using form = OpenForm()
            Assert.Equal(82, LensList.Count)
            Assert.Equal(9, BCRList.Count)
            Assert.Equal(13, LabelList.Count)
            Assert.Same(form, LensList(0).TbFovh.FindForm())
            Assert.Same(form, BCRList(8).TbWD.FindForm())
            Assert.Same(form, LabelList(12).lblWD.FindForm())
            Assert.Equal("Working Distance", form.lblCalcValue.Text)
            Assert.All(LensList, Sub(row) Assert.True(row.TbFovh.Visible AndAlso row.TbFovv.Visible AndAlso Not row.TbWD.Visible))
            Assert.All(BCRList, Sub(row) Assert.True(row.TbFovh.Visible AndAlso row.TbFovv.Visible AndAlso Not row.TbWD.Visible))
            Assert.All(LabelList, Sub(row) Assert.True(row.lblHor.Visible AndAlso row.lblVer.Visible AndAlso Not row.lblWD.Visible))
            Assert.NotNull(form.PictureBox1.Image)
        End Using
    End Sub
End Class
