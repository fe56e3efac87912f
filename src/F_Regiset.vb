''' <summary>
''' Swaps views into the panel PN_Fill: each button handler disposes the panel's first child
''' control, then creates a new view and adds it, so one click replaces the previously shown view.
''' </summary>
Public Class F_Regiset
    Private Sub Btn_newUser_Click(sender As Object, e As EventArgs) Handles Btn_newUser.Click
        ' The check avoids an index error when the panel is empty; disposing the control also
        ' removes it from the panel's Controls collection.
        If PN_Fill.Controls.Count > 0 Then
            PN_Fill.Controls(0).Dispose()
        End If
        ' A new instance is built on every click, so the view always opens in its initial state.
        Dim fo As New F_newOrder
        PN_Fill.Controls.Add(fo)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If PN_Fill.Controls.Count > 0 Then
            PN_Fill.Controls(0).Dispose()
        End If
        Dim fo As New F_Actived
        PN_Fill.Controls.Add(fo)
    End Sub

    Private Sub Btn_Instruction_Click(sender As Object, e As EventArgs) Handles Btn_Instruction.Click
        If PN_Fill.Controls.Count > 0 Then
            PN_Fill.Controls(0).Dispose()
        End If
        Dim fo As New F_Instruction
        PN_Fill.Controls.Add(fo)
    End Sub

    Private Sub Btn_Add_Pc_Click(sender As Object, e As EventArgs) Handles Btn_Add_Pc.Click
        If PN_Fill.Controls.Count > 0 Then
            PN_Fill.Controls(0).Dispose()
        End If
        Dim fo As New F_importData
        PN_Fill.Controls.Add(fo)
    End Sub

    Private Sub F_Regiset_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = my_msgCaption
    End Sub
End Class
