Public Class Form1
    ''' <summary>
    ''' grabX, grabY and mousePressed are shared by the Panel1 and Panel2 handlers.
    ''' </summary>
    Dim grabX As Integer 'تمثل موضع الفأرة أفقيا'
    Dim mousePressed As Boolean 'تتحقق من ضغط زر الفأرة'
    Dim grabY As Integer 'تمثل موضع الفأرة عموديا'

    Private Sub Panel1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseDown
        mousePressed = True 'تتحقق من ضغط زر الفأرة'
        grabX = e.X 'تحدد موضع الفأرة أفقيا'
        grabY = e.Y 'تحدد موضع الفأرة عموديا'
    End Sub

    Private Sub Panel1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseMove
        If mousePressed = True Then 'في حالة الضغط على الفأرة'
            ' e.X is relative to the panel, which moves with it, so adding e.X - grabX keeps the grab
            ' point under the cursor. Grabbed at grabX = 10, a move to e.X = 15 shifts Left by 5.
            Panel1.Left = Panel1.Left + e.X - grabX 'تتغير القيمة الأفقية للقطعة التي يتم النقر عليها'
            Panel1.Top = Panel1.Top + e.Y - grabY 'تتغير القيمة العمودية للقطعة التي يتم النقر عليها'
        End If
    End Sub

    Private Sub Panel1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseUp
        mousePressed = False
    End Sub

    Private Sub Panel2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseDown
        mousePressed = True 'تتحقق من ضغط زر الفأرة'
        grabX = e.X 'تحدد موضع الفأرة أفقيا'
        grabY = e.Y 'تحدد موضع الفأرة عموديا'
    End Sub

    Private Sub Panel2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseMove
        If mousePressed = True Then 'في حالة الضغط على الفأرة'
            Panel2.Left = Panel2.Left + e.X - grabX 'تتغير القيمة الأفقية للقطعة التي يتم النقر عليها'
            Panel2.Top = Panel2.Top + e.Y - grabY 'تتغير القيمة العمودية للقطعة التي يتم النقر عليها'
        End If
    End Sub

    Private Sub Panel2_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseUp
        mousePressed = False
    End Sub


End Class
