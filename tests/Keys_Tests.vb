''' <summary>
''' Exercises the hotkey screens of the main form: creating, editing, renaming and deleting hotkeys,
''' the duplicate and empty-field checks in oKeys_Save, and the input popup that launches a hotkey's
''' program. Each hotkey is a folder holding Key.txt, Launch.txt and Active.txt, so the tests check
''' saved results through those files and the lists oKeys_Refresh fills. The launched programs are
''' shell scripts that each leave a marker file, so a launch is detected by that file appearing.
''' </summary>
Public Class Keys_Tests

    ''' <summary>
    ''' Going through Keys to Create runs oCreation_Refresh, which blanks the form and clears
    ''' Current_Hotkey_Name and Current_Hotkey_Key before a test fills it.
    ''' </summary>
    Private Function Open_Create() As Hotkeys_Main
        Dim Main As Hotkeys_Main = Main_Form()
        Go_To(Main.Field_Menu_cmdKeys, "Keys")
        Go_To(Main.Field_Keys_cmdNew, "Create")
        Return Main
    End Function

    Private Sub Fill_Create(ByVal Name As String, ByVal Filter As String, ByVal Key As String, ByVal Launch As String)
        Dim Main As Hotkeys_Main = Main_Form()
        Main.Field_Create_txtName.Text = Name
        ' The filter is set before the key, because the key box's item list follows the filter, as
        ' the first test shows.
        Main.Field_Create_txtFilter.Text = Filter
        Main.Field_Create_txtKey.Text = Key
        Main.Field_Create_txtOpen.Text = Launch
    End Sub

    ''' <summary>
    ''' Writes an executable script that leaves the file Mark in the working directory when run.
    ''' </summary>
    Private Function Marking_Script(ByVal Mark As String) As String
        Dim Script As String = Path.Combine(Environment.CurrentDirectory, Mark & ".sh")
        ' Single quotes make the shell take the marker path as one word even if it holds spaces.
        File.WriteAllText(Script, "#!/bin/sh" & vbLf & "touch '" & Path.Combine(Environment.CurrentDirectory, Mark) & "'" & vbLf)
        ' Waiting ensures the script is executable before its path is handed to the program.
        Process.Start("chmod", "+x " & Script).WaitForExit()
        Return Script
    End Function

    <Fact>
    Public Sub Create_Saves_The_Key_And_Lists_It()
        Start_Program()
        Dim Main As Hotkeys_Main = Open_Create()

        ' Number offers exactly the digits that oKeys_Edit maps back to the Number filter, and any
        ' other key loads as Letter.
        Main.Field_Create_txtFilter.Text = "Number"
        Assert.Equal({"0", "1", "2", "3", "4", "5", "6", "7", "8", "9"}, Main.Field_Create_txtKey.Items.Cast(Of Object).Select(Function(Item) Item.ToString()))
        Main.Field_Create_txtFilter.Text = "Letter"
        Assert.Equal(26, Main.Field_Create_txtKey.Items.Count)
        Assert.Equal("Z", Main.Field_Create_txtKey.Items(25).ToString())

        ' Launch is left empty here, and the Browse dialog fills it below.
        Fill_Create("Notes", "Letter", "N", "")
        Dim Program As String = Marking_Script("notes")
        ' The answer is set up before Browse is clicked, so the file dialog gets the script path
        ' in its editable name box and is confirmed with Open.
        Answer_Dialog(Sub(Dialog)
                          Dialog.Controls.OfType(Of ComboBox).First(Function(Box) Box.DropDownStyle = ComboBoxStyle.DropDown).Text = Program
                          Click_Button(Dialog, "Open")
                      End Sub)
        Raise_Input(Main.Field_Create_cmdBrowse, "OnClick", EventArgs.Empty)
        Assert.Equal(Program, Main.Field_Create_txtOpen.Text)
        ' With Enabled cleared, Active.txt holds CStr(False), "False", which oKeys_Refresh keeps
        ' out of the Active lists.
        Main.Field_Create_txtEnable.Checked = False
        Main.Field_Create_cmdSave.PerformClick()
        ' The save ends in oGraphics_SwitchField("Keys"), which only starts the slide, and
        ' Current_Group becomes Keys on the timer tick that finishes it.
        Wait_Until(Function() Current_Group = "Keys")

        Assert.Equal("N", Data_File("Keys/Notes/Key.txt"))
        Assert.Equal(Program, Data_File("Keys/Notes/Launch.txt"))
        Assert.Equal("False", Data_File("Keys/Notes/Active.txt"))
        Assert.Equal({"Notes"}, Main.List_Keys.Items.Cast(Of String))
        ' The count is taken before any placeholder is added, so one hotkey gives 1 followed by
        ' wHotkeys.
        Assert.Equal("1 Hotkeys Created", Main.Field_Home_mHotkeys.Text)
    End Sub

    <Fact>
    Public Sub Save_Refuses_A_Used_Name_A_Used_Key_And_Empty_Fields()
        ' oKeys_Save checks the name, then the key, then empty fields, and each fill below trips
        ' only one of these checks.
        Start_Program(Sub() Write_Key("Notes", "1", "/usr/bin/notes"))
        Dim Main As Hotkeys_Main = Open_Create()

        Fill_Create("Notes", "Number", "2", "/usr/bin/other")
        Main.Field_Create_cmdSave.PerformClick()
        Assert.Equal("You cannot name your Hotkey that, the name has already been used", Alert_Text())

        Fill_Create("Other", "Number", "1", "/usr/bin/other")
        Main.Field_Create_cmdSave.PerformClick()
        Assert.Equal("You cannot assign that Key Press to this Hotkey, the Key is already in use", Alert_Text())

        ' The empty launch reaches the fill-all alert only because the name Other and the key 2
        ' pass both duplicate checks first.
        Fill_Create("Other", "Number", "2", "")
        Main.Field_Create_cmdSave.PerformClick()
        Assert.Equal("Please fill in all of the textboxes on the screen before saving", Alert_Text())

        ' A refused save stays on Create, writes no new folder and leaves the existing hotkey
        ' unchanged.
        Assert.Equal("Create", Current_Group)
        Assert.False(Directory.Exists(Location_Keys & "Other"))
        Assert.Equal("/usr/bin/notes", Data_File("Keys/Notes/Launch.txt"))

        Go_To(Main.Field_Create_cmdCancel, "Keys")
    End Sub

    <Fact>
    Public Sub Edit_Fills_The_Form_And_Saves_On_The_Same_Or_A_New_Name()
        Dim Main As Hotkeys_Main = Start_Program(Sub() Write_Key("Notes", "N", "/usr/bin/notes"))
        Go_To(Main.Field_Menu_cmdKeys, "Keys")

        Main.List_Keys.Text = "Notes"
        ' Edit switches to Create before filling the form, so the fields and both Current_Hotkey
        ' values hold Notes and N afterwards.
        Go_To(Main.Field_Keys_cmdEdit, "Create")
        Assert.Equal("Notes", Main.Field_Create_txtName.Text)
        ' N is not a digit, so oKeys_Edit picks the Letter filter.
        Assert.Equal("Letter", Main.Field_Create_txtFilter.Text)
        Assert.Equal("N", Main.Field_Create_txtKey.Text)
        Assert.Equal("/usr/bin/notes", Main.Field_Create_txtOpen.Text)
        Assert.True(Main.Field_Create_txtEnable.Checked)

        Main.Field_Create_txtOpen.Text = "/usr/bin/editor"
        ' Saving under the same name and key passes both duplicate checks only because they match
        ' Current_Hotkey_Name and Current_Hotkey_Key.
        Go_To(Main.Field_Create_cmdSave, "Keys")
        Assert.Equal("/usr/bin/editor", Data_File("Keys/Notes/Launch.txt"))

        Main.List_Keys.Text = "Notes"
        Go_To(Main.Field_Keys_cmdEdit, "Create")
        Main.Field_Create_txtName.Text = "Editor"
        ' The Editor folder is written first, and Notes is then removed because
        ' Current_Hotkey_Name differs from the new name, while the key N stays allowed as the
        ' edited hotkey's own.
        Go_To(Main.Field_Create_cmdSave, "Keys")
        Assert.False(Directory.Exists(Location_Keys & "Notes"))
        Assert.Equal("N", Data_File("Keys/Editor/Key.txt"))
        Assert.Equal({"Editor"}, Main.List_Keys.Items.Cast(Of String))
    End Sub

    <Fact>
    Public Sub Remove_Deletes_The_Key()
        Dim Main As Hotkeys_Main = Start_Program(Sub() Write_Key("Notes", "N", "/usr/bin/notes"))
        Go_To(Main.Field_Menu_cmdKeys, "Keys")

        Main.List_Keys.Text = "Notes"
        Main.Field_Keys_cmdDelete.PerformClick()

        Assert.False(Directory.Exists(Location_Keys & "Notes"))
        ' With no folders left, oKeys_Refresh adds this placeholder after the zero count, and its
        ' ">" makes Edit and Delete treat it as no selection.
        Assert.Equal({"> No Keys (Click Create)"}, Main.List_Keys.Items.Cast(Of String))
        Assert.Equal("0 Hotkeys Created", Main.Field_Home_mHotkeys.Text)
    End Sub

    <Fact>
    Public Sub Activate_Launches_The_Pressed_Key_Of_An_Active_Hotkey()
        Dim Main As Hotkeys_Main = Start_Program(Sub()
                                                     Write_Key("Digit", "1", Marking_Script("digit_ran"))
                                                     Write_Key("Letter", "L", Marking_Script("letter_ran"))
                                                     ' Resting is written as inactive, so it must stay
                                                     ' out of the popup's list.
                                                     Write_Key("Resting", "2", Marking_Script("resting_ran"), "False")
                                                 End Sub)

        Main.Field_Taskbar_cmdActivate.PerformClick()
        Dim Popup As Hotkeys_Input = Input_Form()
        Assert.Equal({"Digit", "Letter"}, Popup.List_Name.Items.Cast(Of String).OrderBy(Function(Name) Name))

        ' Q belongs to no hotkey, so the popup stays open.
        Raise_Input(Popup.txtInput, "OnKeyDown", New KeyEventArgs(Keys.Q))
        Assert.False(Popup.IsDisposed)
        Raise_Input(Popup.txtInput, "OnKeyDown", New KeyEventArgs(Keys.L))
        ' The wait runs until the Letter script has created its marker, after which the popup must
        ' be closed.
        Wait_Until(Function() File.Exists("letter_ran"))
        Assert.True(Popup.IsDisposed)

        Main.Field_Taskbar_cmdActivate.PerformClick()
        Popup = Input_Form()
        ' Escape closes a fresh popup without launching anything, so Digit's marker never appears.
        Raise_Input(Popup.txtInput, "OnKeyDown", New KeyEventArgs(Keys.Escape))
        Assert.True(Popup.IsDisposed)
        Assert.False(File.Exists("digit_ran"))
    End Sub

End Class
