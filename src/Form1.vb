''' <summary>
''' Steps through a branching series of labels, using which label is visible as the current
''' position. Button1 and Button2 each take one of two branches from the visible label, hiding it
''' and showing the next one. Some branches end on Label4, Label5, Label9, Label10 or Label11, where
''' both choice buttons are hidden and Button3 appears. Button3 hides whichever end label is showing
''' and returns to Label1 with the choice buttons restored. No fields are shared, because all state
''' lives in control visibility, so each handler relies on only one label in its chain being
''' visible.
''' </summary>
Public Class Form1

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The ElseIf chain acts on the first visible label in this order, so if two labels were
        ' visible only the earlier one would advance. If none of the listed labels is visible, the
        ' click does nothing. For example, three Button1 clicks go from Label1 to Label2, then
        ' Label3, then Label5.
        If Label1.Visible = True Then
            Label1.Visible = False
            Label2.Visible = True
        ElseIf Label2.Visible = True Then
            Label2.Visible = False
            Label3.Visible = True
        ElseIf Label3.Visible = True Then
            Label3.Visible = False
            Label5.Visible = True
            ' An end label replaces the two choice buttons with Button3, which is then the only
            ' way back.
            Button1.Visible = False
            Button2.Visible = False
            Button3.Visible = True
        ElseIf Label7.Visible = True Then
            Label7.Visible = False
            Label8.Visible = True
        ElseIf Label6.Visible = True Then
            Label6.Visible = False
            Label9.Visible = True
            Button1.Visible = False
            Button2.Visible = False
            Button3.Visible = True
        ElseIf Label8.Visible = True Then
            Label8.Visible = False
            Label11.Visible = True
            Button1.Visible = False
            Button2.Visible = False
            Button3.Visible = True
        ElseIf Label12.Visible = True Then
            Label12.Visible = False
            Label11.Visible = True
            Button1.Visible = False
            Button2.Visible = False
            Button3.Visible = True
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' This handler checks the same labels in the same order as Button1_Click but takes the
        ' other branch from each, so two clicks go from Label1 to Label6, then Label10.
        If Label1.Visible = True Then
            Label1.Visible = False
            Label6.Visible = True
        ElseIf Label2.Visible = True Then
            Label2.Visible = False
            Label7.Visible = True
        ElseIf Label3.Visible = True Then
            Label3.Visible = False
            Label4.Visible = True
            Button1.Visible = False
            Button2.Visible = False
            Button3.Visible = True
        ElseIf Label7.Visible = True Then
            Label7.Visible = False
            Label4.Visible = True
            Button1.Visible = False
            Button2.Visible = False
            Button3.Visible = True
        ElseIf Label6.Visible = True Then
            Label6.Visible = False
            Label10.Visible = True
            Button1.Visible = False
            Button2.Visible = False
            Button3.Visible = True
        ElseIf Label8.Visible = True Then
            Label8.Visible = False
            Label12.Visible = True
        ElseIf Label12.Visible = True Then
            Label12.Visible = False
            Label4.Visible = True
            Button1.Visible = False
            Button2.Visible = False
            Button3.Visible = True
        End If
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Each branch clears one of the five labels that Button1 or Button2 can end on, then shows
        ' Label1 again with both choice buttons.
        If Label5.Visible = True Then
            Label5.Visible = False
            Label1.Visible = True
            Button1.Visible = True
            Button2.Visible = True
            Button3.Visible = False
        ElseIf Label9.Visible = True Then
            Label9.Visible = False
            Label1.Visible = True
            Button1.Visible = True
            Button2.Visible = True
            Button3.Visible = False
        ElseIf Label11.Visible = True Then
            Label11.Visible = False
            Label1.Visible = True
            Button1.Visible = True
            Button2.Visible = True
            Button3.Visible = False
        ElseIf Label4.Visible = True Then
            Label4.Visible = False
            Label1.Visible = True
            Button1.Visible = True
            Button2.Visible = True
            Button3.Visible = False
        ElseIf Label10.Visible = True Then
            Label10.Visible = False
            Label1.Visible = True
            Button1.Visible = True
            Button2.Visible = True
            Button3.Visible = False
        End If
    End Sub
End Class
