''' <summary>
''' Before each layout pass, this PropertyGrid uses reflection to call a non-public method on its
''' third child control with the argument 150.
''' </summary>
Public NotInheritable Class LayoutAdjustingPropertyGrid
    Inherits PropertyGrid

#Region "Methods"

    Protected Overrides Sub OnLayout(ByVal e As System.Windows.Forms.LayoutEventArgs)
        ' Index 2 needs at least three child controls to exist.
        Dim ctl As Control = Me.Controls(2)
        Dim type As Type = ctl.[GetType]()
        type.InvokeMember(ResourceStrings.ect(2145810489), System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.InvokeMethod, Nothing, ctl, New Object() {150})

        ' Base layout runs only after the reflective call.
        MyBase.OnLayout(e)
    End Sub

#End Region
End Class
