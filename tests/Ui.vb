Imports System.Reflection

''' <summary>
''' Answers the programs' modal dialogs as a user would: each queued answer acts on the next
''' dialog that opens. A dialog that opens with no answer waiting, or that its answer leaves open,
''' is noted and closed after two seconds.
''' </summary>
Public Module Ui
    Private ReadOnly Answers As New Queue(Of Action(Of Form))
    Private ReadOnly Handled As New List(Of Form)
    Private ReadOnly AnsweredAt As New Dictionary(Of Form, Date)
    Public ReadOnly Messages As New List(Of String)
    Private ReadOnly Unexpected As New List(Of String)
    Private WithEvents Pump As New Timer With {.Interval = 20}
    Private Waiting As Date = Now

    Public Sub Answer(ByVal ParamArray steps() As Action(Of Form))
        For Each s In steps
            Answers.Enqueue(s)
        Next
        Pump.Start()
    End Sub

    Private Sub Pump_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Pump.Tick
        Dim open = Application.OpenForms.Cast(Of Form).Where(Function(f) f.Visible AndAlso f.Modal).ToList()
        For Each stuck In open.Where(Function(f) AnsweredAt.ContainsKey(f) AndAlso (Now - AnsweredAt(f)).TotalSeconds > 2).ToList()
            AnsweredAt.Remove(stuck)
            Unexpected.Add(stuck.Text & ": left open")
            stuck.Close()
        Next
        Dim top As Form = open.LastOrDefault(Function(f) Not Handled.Contains(f))
        If top Is Nothing Then
            Waiting = Now
        ElseIf Answers.Count > 0 Then
            Handled.Add(top)
            AddHandler top.VisibleChanged, AddressOf Hidden
            Dim act As Action(Of Form) = Answers.Dequeue()
            top.BeginInvoke(New Action(Sub()
                                           Try
                                               act(top)
                                           Catch ex As Exception
                                               Unexpected.Add(top.Text & ": " & ex.ToString)
                                               top.Close()
                                           End Try
                                           If top.Visible Then AnsweredAt(top) = Now
                                       End Sub))
        ElseIf (Now - Waiting).TotalSeconds > 2 Then
            Handled.Add(top)
            Unexpected.Add(top.Text & ": " & MessageText(top))
            top.Close()
        End If
    End Sub

    ''' <summary>A dialog that was answered and hides may open again and be answered anew.</summary>
    Private Sub Hidden(ByVal sender As Object, ByVal e As EventArgs)
        Handled.Remove(CType(sender, Form))
        AnsweredAt.Remove(CType(sender, Form))
        RemoveHandler CType(sender, Form).VisibleChanged, AddressOf Hidden
    End Sub

    ''' <summary>The text of a message box (Mono's MessageBoxForm), or the form's own text.</summary>
    Private Function MessageText(ByVal f As Form) As String
        Dim field As FieldInfo = f.GetType.GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
        Return If(field Is Nothing, f.Text, CStr(field.GetValue(f)))
    End Function

    ''' <summary>Reads a message box into Messages and closes it.</summary>
    Public ReadOnly OK As Action(Of Form) = Sub(f)
                                                 Messages.Add(MessageText(f))
                                                 f.Close()
                                             End Sub

    Public Function Find(ByVal f As Control, ByVal name As String) As Control
        Return f.Controls.Find(name, True)(0)
    End Function

    ''' <summary>Clicks the named button, or the button with that text in a dialog of Mono's.</summary>
    Public Function Click(ByVal name As String) As Action(Of Form)
        Return Sub(f) ButtonOf(f, name).PerformClick()
    End Function

    Private Function ButtonOf(ByVal f As Control, ByVal name As String) As Button
        For Each c As Control In f.Controls
            If TypeOf c Is Button AndAlso (c.Name = name OrElse c.Text = name) Then Return CType(c, Button)
            Dim inner As Button = ButtonOf(c, name)
            If inner IsNot Nothing Then Return inner
        Next
        Return Nothing
    End Function

    ''' <summary>Types text into the named box, then clicks the named button.</summary>
    Public Function Enter(ByVal box As String, ByVal text As String, ByVal button As String) As Action(Of Form)
        Return Sub(f)
                   Find(f, box).Text = text
                   ButtonOf(f, button).PerformClick()
               End Sub
    End Function

    ''' <summary>Picks a folder in Mono's folder browser, opening the tree from My Computer down
    ''' to it, and clicks OK.</summary>
    Public Function PickFolder(ByVal folder As String) As Action(Of Form)
        Return Sub(f)
                   Dim segments() As String = folder.Split({"/"c}, StringSplitOptions.RemoveEmptyEntries)
                   Dim tree As TreeView = f.Controls.OfType(Of TreeView).First()
                   Dim computer As TreeNode = tree.Nodes(0).Nodes.Cast(Of TreeNode).First(Function(n) n.Text = "My Computer")
                   computer.Expand()
                   Dim node As TreeNode = computer.Nodes.Cast(Of TreeNode).First(Function(disk)
                                                                                     disk.Expand()
                                                                                     Return disk.Nodes.Cast(Of TreeNode).Any(Function(n) n.Text = segments(0))
                                                                                 End Function)
                   For Each segment In segments
                       node.Expand()
                       node = node.Nodes.Cast(Of TreeNode).First(Function(n) n.Text = segment)
                   Next
                   tree.SelectedNode = node
                   ButtonOf(f, "OK").PerformClick()
               End Sub
    End Function

    ''' <summary>Lets the dialogs be answered until every answer is used, then checks that none was
    ''' left over and that no dialog came unasked.</summary>
    Public Sub Settle()
        Dim until As Date = Now.AddSeconds(10)
        Do While (Answers.Count > 0 OrElse Application.OpenForms.Cast(Of Form).Any(Function(f) f.Visible AndAlso f.Modal)) AndAlso Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        Dim left As Integer = Answers.Count, came As String = String.Join(" | ", Unexpected)
        Answers.Clear()
        Unexpected.Clear()
        Assert.Equal(0, left)
        Assert.Equal("", came)
    End Sub

    ''' <summary>Ends a program's forms, the default instances of its My.Forms first let go of their
    ''' owner (as they are when the program ends), so that none is left to its finalizer.</summary>
    Public Sub EndForms(ByVal myForms As Object)
        Dim fields = myForms.GetType.GetFields(BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic).
                     Where(Function(field) GetType(Form).IsAssignableFrom(field.FieldType)).ToList()
        Dim forms = fields.Select(Function(field) CType(field.GetValue(myForms), Form)).Where(Function(f) f IsNot Nothing AndAlso Not f.IsDisposed).ToList()
        forms.ForEach(Sub(f) f.Owner = Nothing)
        forms.ForEach(Sub(f) f.Dispose())
        fields.ForEach(Sub(field) field.SetValue(myForms, Nothing))
    End Sub

    ''' <summary>Runs the message loop for a while, for timers and background work.</summary>
    Public Sub Wait(ByVal milliseconds As Integer)
        Dim until As Date = Now.AddMilliseconds(milliseconds)
        Do While Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    ''' <summary>Raises one of a control's events through its protected On... method, or a
    ''' dialog's key through ProcessDialogKey, as the user's mouse or keyboard does.</summary>
    Public Sub Raise(ByVal c As Control, ByVal onEvent As String, ByVal e As Object)
        Dim method As MethodInfo = c.GetType.GetMethod(onEvent, BindingFlags.NonPublic Or BindingFlags.Instance)
        method.Invoke(c, New Object() {e})
    End Sub

    ''' <summary>Types keys into a control, one key press each.</summary>
    Public Sub Press(ByVal box As Control, ByVal keys As String)
        For Each ch As Char In keys
            Raise(box, "OnKeyPress", New KeyPressEventArgs(ch))
        Next
    End Sub
End Module
