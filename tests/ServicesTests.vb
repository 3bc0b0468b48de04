' Windows Forms under Mono wants one thread: the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class ServicesTests
    Inherits FormsTest

    <Fact>
    Public Sub CheckAllTicksAndClearsEveryServiceBox()
        Using form As New services()
            Dim boxes = {form.disableIPbox, form.CheckBox2, form.CheckBox3, form.CheckBox4, form.CheckBox5, form.CheckBox6,
                         form.CheckBox7, form.CheckBox8, form.CheckBox9, form.CheckBox10, form.CheckBox11}
            form.CheckBox4.Checked = True

            form.CheckBox13.Checked = True
            Assert.All(boxes, Sub(box) Assert.True(box.Checked))

            form.CheckBox13.Checked = False
            Assert.All(boxes, Sub(box) Assert.False(box.Checked))
        End Using
    End Sub

End Class
