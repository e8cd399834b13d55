Public Class Form1
    ''' <summary>
    ''' x1, y1 and xy are shared by the Panel1 and Panel2 handlers.
    ''' </summary>
    Dim x1 As Integer 'تمثل موضع الفأرة أفقيا'
    Dim xy As Boolean 'تتحقق من ضغط زر الفأرة'
    Dim y1 As Integer 'تمثل موضع الفأرة عموديا'

    Private Sub Panel1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseDown
        xy = True 'تتحقق من ضغط زر الفأرة'
        x1 = e.X 'تحدد موضع الفأرة أفقيا'
        y1 = e.Y 'تحدد موضع الفأرة عموديا'
    End Sub

    Private Sub Panel1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseMove
        If xy = True Then 'في حالة الضغط على الفأرة'
            ' e.X is relative to the panel, which moves with it, so adding e.X - x1 keeps the grab
            ' point under the cursor. Grabbed at x1 = 10, a move to e.X = 15 shifts Left by 5.
            Panel1.Left = Panel1.Left + e.X - x1 'تتغير القيمة الأفقية للقطعة التي يتم النقر عليها'
            Panel1.Top = Panel1.Top + e.Y - y1 'تتغير القيمة العمودية للقطعة التي يتم النقر عليها'
        End If
    End Sub

    Private Sub Panel1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseUp
        xy = False
    End Sub

    Private Sub Panel2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseDown
        xy = True 'تتحقق من ضغط زر الفأرة'
        x1 = e.X 'تحدد موضع الفأرة أفقيا'
        y1 = e.Y 'تحدد موضع الفأرة عموديا'
    End Sub

    Private Sub Panel2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseMove
        If xy = True Then 'في حالة الضغط على الفأرة'
            Panel2.Left = Panel2.Left + e.X - x1 'تتغير القيمة الأفقية للقطعة التي يتم النقر عليها'
            Panel2.Top = Panel2.Top + e.Y - y1 'تتغير القيمة العمودية للقطعة التي يتم النقر عليها'
        End If
    End Sub

    Private Sub Panel2_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseUp
        xy = False
    End Sub


End Class
