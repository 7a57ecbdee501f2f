''' <summary>
''' Helpers shared by the forms.
''' </summary>
Module Form_Functions

    '******************************************************************************************************************
    '* TabStopSorter
    '*   New TabStopSorter(Me, Nothing) at the end of a Load event numbers the TabIndex of all controls
    '*   of the form in visual order (top, then left), recursing into the containers.
    '*   oContainer: the container to sort; Nothing = the whole form.
    '******************************************************************************************************************
    Public Class TabStopSorter

        Public Sub New(ByVal oForm As Form, ByVal oContainer As Control)
            Sort_Controls(If(oContainer, oForm))
        End Sub

        Private Sub Sort_Controls(ByVal oParent As Control)
            Dim lControls As New List(Of Control)
            For Each oControl As Control In oParent.Controls
                lControls.Add(oControl)
            Next
            lControls = lControls.OrderBy(Function(c) c.Top).ThenBy(Function(c) c.Left).ToList
            For i As Integer = 0 To lControls.Count - 1
                lControls(i).TabIndex = i
                If lControls(i).HasChildren Then Sort_Controls(lControls(i))
            Next
        End Sub

    End Class

End Module
