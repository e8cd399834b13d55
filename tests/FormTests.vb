Public Class FormTests
    Const Hidden As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance

    ' Raises a mouse event on the control as the mouse would, through Control's protected OnMouseXxx.
    Private Shared Sub Mouse(ByVal target As Control, ByVal what As String, ByVal x As Integer, ByVal y As Integer)
        GetType(Control).GetMethod("OnMouse" & what, Hidden).Invoke(target, {New MouseEventArgs(MouseButtons.Left, 1, x, y, 0)})
    End Sub

    ' Presses the piece at (x, y), moves the mouse by (5, 7), releases it, and checks the piece followed.
    Private Shared Sub AssertDragged(ByVal form As Form, ByVal name As String, ByVal x As Integer, ByVal y As Integer)
        Dim piece As Control = form.Controls(name)
        Dim left As Integer = piece.Left, top As Integer = piece.Top
        Mouse(piece, "Down", x, y)
        Mouse(piece, "Move", x + 5, y + 7)
        Mouse(piece, "Up", x + 5, y + 7)
        Assert.Equal(left + 5, piece.Left)
        Assert.Equal(top + 7, piece.Top)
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
        Using form As New فبثا.Form1()
            AssertDragged(form, "Panel1", 10, 10)
        End Using
    End Sub

    <Fact>
    Public Sub DraggingPanel2MovesItByTheMouseOffset()
        Using form As New فبثا.Form1()
            AssertDragged(form, "Panel2", 10, 10)
            ' The pieces share the grab point: after Panel1 is dragged from another one, Panel2 still moves by its own.
            AssertDragged(form, "Panel1", 40, 40)
            AssertDragged(form, "Panel2", 10, 10)
        End Using
    End Sub

    <Fact>
    Public Sub MoveAfterMouseUpLeavesThePieceWhereItWasReleased()
        Using form As New فبثا.Form1()
            AssertDragged(form, "Panel1", 10, 10)
            Dim piece As Control = form.Controls("Panel1")
            Dim left As Integer = piece.Left, top As Integer = piece.Top
            Mouse(piece, "Move", 40, 40)
            Assert.Equal(left, piece.Left)
            Assert.Equal(top, piece.Top)
        End Using
    End Sub
End Class
