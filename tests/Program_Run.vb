<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts the program the way My.MyApplication does, from its splash, in a fresh temporary
''' working directory, since the data folders are relative to it here.
''' </summary>
Module Program_Run

    Public Function Start_Program(Optional ByVal Prepare As Action = Nothing) As Hotkeys_Main
        Close_Program()
        Environment.CurrentDirectory = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        If Prepare IsNot Nothing Then Prepare()
        Return Restart_Program()
    End Function

    ''' <summary>
    ''' Starts again in the same working directory, as the user's next start would.
    ''' </summary>
    Public Function Restart_Program() As Hotkeys_Main
        Close_Program()
        Dim Splash As New Hotkeys_Splash
        Splash.Show()
        Wait_Until(Function() Splash.IsDisposed AndAlso Main_Form().Visible)
        Return Main_Form()
    End Function

    Public Function Main_Form() As Hotkeys_Main
        Return Global.TordaRa.My.MyProject.Forms.Hotkeys_Main
    End Function

    Public Function Input_Form() As Hotkeys_Input
        Return Global.TordaRa.My.MyProject.Forms.Hotkeys_Input
    End Function

    Public Sub Close_Program()
        For Each Open_Form As Form In Application.OpenForms.Cast(Of Form).ToList()
            Open_Form.Dispose()
        Next
    End Sub

    Public Sub Wait_Until(ByVal Condition As Func(Of Boolean))
        Dim Deadline As Date = Now.AddSeconds(15)
        Do Until Condition() OrElse Now > Deadline
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        Loop
        Assert.True(Condition(), "timed out")
    End Sub

    ''' <summary>
    ''' Clicks a menu entry or a button and waits until its screen has slid into place.
    ''' </summary>
    Public Sub Go_To(ByVal Clicked As Object, ByVal Screen As String)
        Clicked.PerformClick()
        Wait_Until(Function() Current_Group = Screen AndAlso Graphics_ClosingField = "")
    End Sub

    Public Function Data_File(ByVal Location As String) As String
        Return File.ReadAllText(Location_Application & Location)
    End Function

    Public Sub Write_Settings(ByVal Update As String, ByVal Language As String)
        Directory.CreateDirectory(Location_Settings)
        File.WriteAllText(Location_Settings & "Startup.txt", "False")
        File.WriteAllText(Location_Settings & "Update.txt", Update)
        File.WriteAllText(Location_Settings & "Language.txt", Language)
    End Sub

    Public Sub Write_Key(ByVal Name As String, ByVal Key As String, ByVal Launch As String, Optional ByVal Active As String = "True")
        Directory.CreateDirectory(Location_Keys & Name)
        File.WriteAllText(Location_Keys & Name & "/Key.txt", Key)
        File.WriteAllText(Location_Keys & Name & "/Launch.txt", Launch)
        File.WriteAllText(Location_Keys & Name & "/Active.txt", Active)
    End Sub

    ''' <summary>
    ''' Raises a control's protected event, as the user's input would, for events with no PerformClick.
    ''' </summary>
    Public Sub Raise_Input(ByVal Target As Control, ByVal Method As String, ByVal Arguments As EventArgs)
        GetType(Control).GetMethod(Method, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Target, {Arguments})
    End Sub

    Public Sub Double_Click(ByVal List As ListBox)
        Raise_Input(List, "OnMouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, 5, 5, 0))
    End Sub

    Public Function Alert_Text() As String
        Return Main_Form().Field_Taskbar.BalloonTipText
    End Function

    ''' <summary>
    ''' Answers the next modal dialog once it is shown: a timer's tick runs inside the dialog's
    ''' message loop.
    ''' </summary>
    Public Sub Answer_Dialog(ByVal Answer As Action(Of Form))
        Dim Timer As New Timer With {.Interval = 50}
        AddHandler Timer.Tick, Sub()
                                   Dim Dialog As Form = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(Open_Form) Open_Form.Visible AndAlso Open_Form.Modal)
                                   If Dialog Is Nothing Then Exit Sub
                                   Timer.Dispose()
                                   Answer(Dialog)
                               End Sub
        Timer.Start()
    End Sub

    Public Sub Click_Button(ByVal Dialog As Control, ByVal Caption As String)
        All_Controls(Dialog).OfType(Of Button).First(Function(Button) Button.Text.Replace("&", "") = Caption).PerformClick()
    End Sub

    ''' <summary>
    ''' Picks Folder in a folder dialog as the user would: down from the file system's node under My
    ''' Computer, one folder at a time, then OK.
    ''' </summary>
    Public Sub Answer_Folder(ByVal Folder As String)
        Answer_Dialog(Sub(Dialog)
                          Dim Tree As TreeView = All_Controls(Dialog).OfType(Of TreeView).First()
                          Dim Node As TreeNode = Tree.Nodes(0).Nodes(0)
                          For Each Name As String In Folder.Split({"/"c}, StringSplitOptions.RemoveEmptyEntries)
                              Node.Expand()
                              Node = Node.Nodes.Cast(Of TreeNode).First(Function(Child) Child.Text = Name)
                          Next
                          Tree.SelectedNode = Node
                          Click_Button(Dialog, "OK")
                      End Sub)
    End Sub

    Private Function All_Controls(ByVal Parent As Control) As IEnumerable(Of Control)
        Return Parent.Controls.Cast(Of Control).SelectMany(Function(Child) {Child}.Concat(All_Controls(Child)))
    End Function

End Module
