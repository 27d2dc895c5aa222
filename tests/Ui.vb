''' <summary>
''' Runs the program's forms as it joins them (My.Forms' default instances, their handlers raised
''' through the controls' events) and answers the modal boxes they open.
''' </summary>
Public MustInherit Class Ui
    Implements IDisposable

    ''' <summary>The answer given to every box or dialog the program opens.</summary>
    Protected Answer As DialogResult = DialogResult.OK
    ''' <summary>The text of each box the program showed, in order.</summary>
    Protected ReadOnly Boxes As New List(Of String)
    ''' <summary>The folder picked in the folder dialog before it is answered, when a test sets one.</summary>
    Protected Chosen As String
    ''' <summary>A folder of the test's own, where the program's images go.</summary>
    Protected ReadOnly Folder As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())

    Private WithEvents Answerer As New Timer With {.Interval = 20}
    Private ReadOnly shown As New List(Of F_Principal)
    Private ReadOnly answered As New HashSet(Of Form)

    Protected Sub New()
        IO.Directory.CreateDirectory(Folder)
        ' Only the settings test saves, and it saves the defaults back when it ends.
        MySettings.Default.Reload()
        Answerer.Start()
    End Sub

    Protected ReadOnly Property Main As F_Principal
        Get
            Return MyProject.Forms.F_Principal
        End Get
    End Property

    Protected ReadOnly Property Overlay As Linha
        Get
            Return MyProject.Forms.Linha
        End Get
    End Property

    ''' <summary>Shows the main form as the program's start does, the VIP box answered.</summary>
    Protected Function Start() As F_Principal
        shown.Add(Main)
        Main.Show()
        Return Main
    End Function

    Protected Sub Jpeg(ByVal name As String, ByVal width As Integer, ByVal height As Integer, Optional ByVal paint As Action(Of Graphics) = Nothing)
        Using picture As New Bitmap(width, height)
            Using g As Graphics = Graphics.FromImage(picture)
                g.Clear(Color.White)
                If paint IsNot Nothing Then paint(g)
            End Using
            picture.Save(IO.Path.Combine(Folder, name), Imaging.ImageFormat.Jpeg)
        End Using
    End Sub

    ''' <summary>Raises a control's or timer's own event, e.g. Raise(button, "OnClick").</summary>
    Protected Shared Sub Raise(ByVal target As Object, ByVal method As String, Optional ByVal e As EventArgs = Nothing)
        If e Is Nothing Then e = EventArgs.Empty
        target.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {e.GetType()}, Nothing).Invoke(target, {e})
    End Sub

    ''' <summary>Puts the cursor on the picture's pixel (x, y) and presses a button there.</summary>
    Protected Sub Press(ByVal target As Control, ByVal x As Integer, ByVal y As Integer, Optional ByVal button As MouseButtons = MouseButtons.Left)
        PointAt(x, y)
        Raise(target, "OnMouseDown", New MouseEventArgs(button, 1, x, y, 0))
    End Sub

    ''' <summary>Puts the cursor on the picture's pixel (x, y): Img_Principal lies at (14, 121) in the form.</summary>
    Protected Sub PointAt(ByVal x As Integer, ByVal y As Integer)
        Cursor.Position = New Point(Main.Left + 14 + x, Main.Top + 121 + y)
    End Sub

    Private Sub Answerer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Answerer.Tick
        For Each box As Form In Application.OpenForms.Cast(Of Form)().ToArray()
            If box.Modal AndAlso answered.Add(box) Then
                ' A dialog's form is shown again by its next ShowDialog.
                AddHandler box.VisibleChanged, Sub() answered.Remove(box)
                Dim message As FieldInfo = box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                Boxes.Add(If(message Is Nothing, box.Text, CStr(message.GetValue(box))))
                If Chosen IsNot Nothing Then Main.ProcuraPasta.SelectedPath = Chosen
                box.DialogResult = Answer
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Answerer.Dispose()
        MyProject.Forms.Chat = Nothing
        MyProject.Forms.Linha = Nothing
        MyProject.Forms.F_Principal = Nothing
        ' Mono's finalizer would try to hide a tray icon still marked visible after X has closed.
        shown.ForEach(Sub(window) window.Minimiza_Tray.Visible = False)
        ' Takes the quit message that Application.ExitThread leaves, which would end the next box.
        Application.DoEvents()
        IO.Directory.Delete(Folder, True)
    End Sub

End Class
