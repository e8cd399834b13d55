Public Class FormTests
    Const Hidden As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance

    ' Raises a mouse event on the control as the mouse would, through Control's protected OnMouseXxx.
    Private Shared Sub Mouse(ByVal target As Control, ByVal what As String, ByVal x As Integer, ByVal y As Integer)
        GetType(Control).GetMethod("OnMouse" & what, Hidden).Invoke(target, {New MouseEventArgs(MouseButtons.Left, 1, x, y, 0)})
    End Sub

    Private Shared Sub AssertDragged(ByVal name As String)
        Using form As New فبثا.Form1()
            Dim piece As Control = form.Controls(name)
            Dim left As Integer = piece.Left, top As Integer = piece.Top
            Mouse(piece, "Down", 10, 10)
            Mouse(piece, "Move", 15, 17)
            Mouse(piece, "Up", 15, 17)
            Assert.Equal(left + 5, piece.Left)
            Assert.Equal(top + 7, piece.Top)
        End Using
    End Sub

    <Fact>
    Public Sub StartCreatesForm1WithItsPieces()
        Dim app As Object = Activator.CreateInstance(GetType(فبثا.Form1).Assembly.GetType("فبثا.My.MyApplication"))
        app.GetType().GetMethod("OnCreateMainForm", Hidden).Invoke(app, Nothing)
        Dim main As Form = CType(app.GetType().GetProperty("MainForm", Hidden).GetValue(app), Form)
        Assert.IsType(Of فبثا.Form1)(main)
        Assert.NotNull(main.Controls("Panel1"))
        Assert.NotNull(main.Controls("Panel2"))
        main.Dispose()
    End Sub

    <Fact>
    Public Sub DraggingPanel1MovesItByTheMouseOffset()
        AssertDragged("Panel1")
    End Sub

    <Fact>
    Public Sub DraggingPanel2MovesItByTheMouseOffset()
        AssertDragged("Panel2")
    End Sub

    <Fact>
    Public Sub MoveAfterMouseUpLeavesThePieceWhereItWasReleased()
        Using form As New فبثا.Form1()
            Dim piece As Control = form.Controls("Panel1")
            Mouse(piece, "Down", 10, 10)
            Mouse(piece, "Move", 15, 17)
            Mouse(piece, "Up", 15, 17)
            Dim left As Integer = piece.Left, top As Integer = piece.Top
            Mouse(piece, "Move", 40, 40)
            Assert.Equal(left, piece.Left)
            Assert.Equal(top, piece.Top)
        End Using
    End Sub
End Class
