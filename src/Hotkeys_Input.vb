''' <summary>
''' A timed popup that launches a configured hotkey target when the user presses a letter or digit
''' key or double-clicks an entry. On load it copies two parallel lists from Hotkeys_Main, where
''' index i of List_Key is the key and index i of List_Name is the hotkey's name. A keypress caught
''' by txtInput selects the matching key, aligns the name list to the same index, reads
''' Keys/&lt;name&gt;/Launch.txt through oLog_Load and passes the resulting Log_Data to
''' Process.Start. A timer fills a progress bar and closes the popup if nothing is chosen, and the
''' two list handlers keep both selections on the same row.
''' </summary>
Public Class Hotkeys_Input

    ''' <summary>
    ''' Counts Counter ticks since load. Counter_Tick divides it by 10 to drive the progress bar (0
    ''' to 100) and closes the form when it reaches 1000; it is a Single, but whole-number steps of
    ''' 1 stay exact, so the equality test is met.
    ''' </summary>
    Private Delay_Counter As Single = 0

    ''' <summary>
    ''' Order matters here: text is translated first, the counter is zeroed before the timer is
    ''' enabled so the countdown starts at zero, and Hotkeys_Main refreshes its lists before they
    ''' are copied so the popup shows current hotkeys.
    ''' </summary>
    Private Sub Hotkeys_Input_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        oInitiateTranslation()
        ' Zeroed on every load, so a form instance that ran the timer before restarts its
        ' countdown from nothing rather than closing early.
        Delay_Counter = 0
        Counter.Enabled = True
        txtInput.Focus()
        ' 98 is the collapsed height showing only the prompt; cmdQuickView switches between this
        ' and 274 to reveal the key and name lists.
        Me.Height = 98
        ' Must run before oPopulate_Keys, since that method copies whatever Hotkeys_Main's lists
        ' hold at the moment of the call.
        Hotkeys_Main.oKeys_Refresh()
        oPopulate_Keys()
    End Sub

    ''' <summary>
    ''' Clears both lists before copying, so repeated calls never duplicate entries. Items are added
    ''' in source order, which keeps row i of List_Key paired with row i of List_Name; every launch
    ''' path depends on that pairing because it looks up the name by the key's index.
    ''' </summary>
    Private Sub oPopulate_Keys()
        List_Key.Items.Clear()
        List_Name.Items.Clear()
        For Each Item In Hotkeys_Main.List_Active_Hotkey_Key.Items
            List_Key.Items.Add(Item)
        Next
        For Each Item In Hotkeys_Main.List_Active_Hotkey_Name.Items
            List_Name.Items.Add(Item)
        Next
    End Sub

    ''' <summary>
    ''' Any exception from Process.Start, whatever its cause, including a missing file or an empty
    ''' path, is reduced to the same alert through Hotkeys_Main.Display_Alert, so callers never see
    ''' a failure and go on to close the form.
    ''' </summary>
    Public Sub Launch_Hotkey(ByVal Location As String)
        Try
            Process.Start(Location)
        Catch ex As Exception
            Hotkeys_Main.Display_Alert("Cannot Locate Hotkeys Target File, Please Check File Exists or Remove Hotkey")
        End Try
    End Sub

    Private Sub txtInput_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtInput.KeyDown
        ' e.KeyValue holds Windows virtual-key codes. Keys.D0 to Keys.D9 are the digit keys 0 to 9
        ' and Keys.A to Keys.Z are the letters, matched against the uppercase entries in List_Key.
        ' Any other key, such as Shift or Escape, matches no case and drops through to Me.Close, so
        ' it dismisses the popup. An assigned letter or digit launches its entry and then closes.
        ' An unassigned one exits early and leaves the popup open.
        Select Case e.KeyValue
            ' Every case below repeats one pattern: check the key string exists, select it, copy
            ' its index to the name list, load that hotkey's Launch.txt and launch the path it
            ' yields.
            Case Keys.D1
                ' Contains compares the whole item, so only an entry that is exactly "1" matches;
                ' an unassigned key takes the Else branch.
                If List_Key.Items.Contains("1") = True Then
                    ' Setting a ListBox's Text selects the first item with that text, so if two
                    ' rows share a key only the first one is ever launched from the keyboard.
                    List_Key.Text = "1"
                    ' Copies the row index so List_Name.Text becomes the hotkey name paired with
                    ' this key; the path built next reads that text.
                    List_Name.SelectedIndex = List_Key.SelectedIndex
                    ' Builds a path relative to the working directory, for example a hotkey named
                    ' Notes gives Keys/Notes/Launch.txt.
                    oLog_Load("Keys/" & List_Name.Text & "/Launch.txt")
                    ' Relies on oLog_Load having just put the file's contents into Log_Data, so
                    ' these two calls must stay in this order.
                    Launch_Hotkey(Log_Data)
                Else
                    ' Focus goes back to the input box so the next keypress is still caught here.
                    txtInput.Focus()
                    ' Leaving early skips the Me.Close at the end, which is why an unassigned key
                    ' leaves the popup open while any unlisted key closes it.
                    Exit Sub
                End If
            Case Keys.D2
                If List_Key.Items.Contains("2") = True Then
                    List_Key.Text = "2"
                    List_Name.SelectedIndex = List_Key.SelectedIndex
                    oLog_Load("Keys/" & List_Name.Text & "/Launch.txt")
                    Launch_Hotkey(Log_Data)
                Else
                    txtInput.Focus()
                    Exit Sub
                End If
            Case Keys.D3
                If List_Key.Items.Contains("3") = True Then
                    List_Key.Text = "3"
                    List_Name.SelectedIndex = List_Key.SelectedIndex
                    oLog_Load("Keys/" & List_Name.Text & "/Launch.txt")
                    Launch_Hotkey(Log_Data)
                Else
                    txtInput.Focus()
                    Exit Sub
                End If
            Case Keys.D4
                If List_Key.Items.Contains("4") = True Then
                    List_Key.Text = "4"
                    List_Name.SelectedIndex = List_Key.SelectedIndex
                    oLog_Load("Keys/" & List_Name.Text & "/Launch.txt")
                    Launch_Hotkey(Log_Data)
                Else
                    txtInput.Focus()
                    Exit Sub
                End If
            Case Keys.D5
                If List_Key.Items.Contains("5") = True Then
                    List_Key.Text = "5"
                    List_Name.SelectedIndex = List_Key.SelectedIndex
                    oLog_Load("Keys/" & List_Name.Text & "/Launch.txt")
                    Launch_Hotkey(Log_Data)
                Else
                    txtInput.Focus()
                    Exit Sub
                End If
            Case Keys.D6
                If List_Key.Items.Contains("6") = True Then
                    List_Key.Text = "6"
                    List_Name.SelectedIndex = List_Key.SelectedIndex
                    oLog_Load("Keys/" & List_Name.Text & "/Launch.txt")
                    Launch_Hotkey(Log_Data)
                Else
                    txtInput.Focus()
                    Exit Sub
                End If
            Case Keys.D7
                If List_Key.Items.Contains("7") = True Then
                    List_Key.Text = "7"
                    List_Name.SelectedIndex = List_Key.SelectedIndex
                    oLog_Load("Keys/" & List_Name.Text & "/Launch.txt")
                    Launch_Hotkey(Log_Data)
                Else
                    txtInput.Focus()
                    Exit Sub
                End If
            Case Keys.D8
                If List_Key.Items.Contains("8") = True Then
                    List_Key.Text = "8"
                    List_Name.SelectedIndex = List_Key.SelectedIndex
                    oLog_Load("Keys/" & List_Name.Text & "/Launch.txt")
                    Launch_Hotkey(Log_Data)
                Else
                    txtInput.Focus()
                    Exit Sub
                End If
            Case Keys.D9
                If List_Key.Items.Contains("9") = True Then
                    List_Key.Text = "9"
                    List_Name.SelectedIndex = List_Key.SelectedIndex
                    oLog_Load("Keys/" & List_Name.Text & "/Launch.txt")
                    Launch_Hotkey(Log_Data)
                Else
                    txtInput.Focus()
                    Exit Sub
                End If
            Case Keys.D0
                If List_Key.Items.Contains("0") = True Then
                    List_Key.Text = "0"
                    List_Name.SelectedIndex = List_Key.SelectedIndex
                    oLog_Load("Keys/" & List_Name.Text & "/Launch.txt")
                    Launch_Hotkey(Log_Data)
                Else
                    txtInput.Focus()
                    Exit Sub
                End If
            ' KeyValue carries no modifiers, so Shift+A still gives Keys.A (65) and matches the
            ' entry "A"; lowercase entries in List_Key would never match.
            Case Keys.A
                If List_Key.Items.Contains("A") = True Then
                    List_Key.Text = "A"
                    List_Name.SelectedIndex = List_Key.SelectedIndex
                    oLog_Load("Keys/" & List_Name.Text & "/Launch.txt")
                    Launch_Hotkey(Log_Data)
                Else
                    txtInput.Focus()
                    Exit Sub
                End If
            Case Keys.B
                If List_Key.Items.Contains("B") = True Then
                    List_Key.Text = "B"
                    List_Name.SelectedIndex = List_Key.SelectedIndex
                    oLog_Load("Keys/" & List_Name.Text & "/Launch.txt")
                    Launch_Hotkey(Log_Data)
                Else
                    txtInput.Focus()
                    Exit Sub
                End If
            Case Keys.C
                If List_Key.Items.Contains("C") = True Then
                    List_Key.Text = "C"
                    List_Name.SelectedIndex = List_Key.SelectedIndex
                    oLog_Load("Keys/" & List_Name.Text & "/Launch.txt")
                    Launch_Hotkey(Log_Data)
                Else
                    txtInput.Focus()
                    Exit Sub
                End If
            Case Keys.D
                If List_Key.Items.Contains("D") = True Then
                    List_Key.Text = "D"
                    List_Name.SelectedIndex = List_Key.SelectedIndex
                    oLog_Load("Keys/" & List_Name.Text & "/Launch.txt")
                    Launch_Hotkey(Log_Data)
                Else
                    txtInput.Focus()
                    Exit Sub
                End If
            Case Keys.E
                If List_Key.Items.Contains("E") = True Then
                    List_Key.Text = "E"
                    List_Name.SelectedIndex = List_Key.SelectedIndex
                    oLog_Load("Keys/" & List_Name.Text & "/Launch.txt")
                    Launch_Hotkey(Log_Data)
                Else
                    txtInput.Focus()
                    Exit Sub
                End If
            Case Keys.F
                If List_Key.Items.Contains("F") = True Then
                    List_Key.Text = "F"
                    List_Name.SelectedIndex = List_Key.SelectedIndex
                    oLog_Load("Keys/" & List_Name.Text & "/Launch.txt")
                    Launch_Hotkey(Log_Data)
                Else
                    txtInput.Focus()
                    Exit Sub
                End If
            Case Keys.G
                If List_Key.Items.Contains("G") = True Then
                    List_Key.Text = "G"
                    List_Name.SelectedIndex = List_Key.SelectedIndex
                    oLog_Load("Keys/" & List_Name.Text & "/Launch.txt")
                    Launch_Hotkey(Log_Data)
                Else
                    txtInput.Focus()
                    Exit Sub
                End If
            Case Keys.H
                If List_Key.Items.Contains("H") = True Then
                    List_Key.Text = "H"
                    List_Name.SelectedIndex = List_Key.SelectedIndex
                    oLog_Load("Keys/" & List_Name.Text & "/Launch.txt")
                    Launch_Hotkey(Log_Data)
                Else
                    txtInput.Focus()
                    Exit Sub
                End If
            Case Keys.I
                If List_Key.Items.Contains("I") = True Then
                    List_Key.Text = "I"
                    List_Name.SelectedIndex = List_Key.SelectedIndex
                    oLog_Load("Keys/" & List_Name.Text & "/Launch.txt")
                    Launch_Hotkey(Log_Data)
                Else
                    txtInput.Focus()
                    Exit Sub
                End If
            Case Keys.J
                If List_Key.Items.Contains("J") = True Then
                    List_Key.Text = "J"
                    List_Name.SelectedIndex = List_Key.SelectedIndex
                    oLog_Load("Keys/" & List_Name.Text & "/Launch.txt")
                    Launch_Hotkey(Log_Data)
                Else
                    txtInput.Focus()
                    Exit Sub
                End If
            Case Keys.K
                If List_Key.Items.Contains("K") = True Then
                    List_Key.Text = "K"
                    List_Name.SelectedIndex = List_Key.SelectedIndex
                    oLog_Load("Keys/" & List_Name.Text & "/Launch.txt")
                    Launch_Hotkey(Log_Data)
                Else
                    txtInput.Focus()
                    Exit Sub
                End If
            Case Keys.L
                If List_Key.Items.Contains("L") = True Then
                    List_Key.Text = "L"
                    List_Name.SelectedIndex = List_Key.SelectedIndex
                    oLog_Load("Keys/" & List_Name.Text & "/Launch.txt")
                    Launch_Hotkey(Log_Data)
                Else
                    txtInput.Focus()
                    Exit Sub
                End If
            Case Keys.M
                If List_Key.Items.Contains("M") = True Then
                    List_Key.Text = "M"
                    List_Name.SelectedIndex = List_Key.SelectedIndex
                    oLog_Load("Keys/" & List_Name.Text & "/Launch.txt")
                    Launch_Hotkey(Log_Data)
                Else
                    txtInput.Focus()
                    Exit Sub
                End If
            Case Keys.N
                If List_Key.Items.Contains("N") = True Then
                    List_Key.Text = "N"
                    List_Name.SelectedIndex = List_Key.SelectedIndex
                    oLog_Load("Keys/" & List_Name.Text & "/Launch.txt")
                    Launch_Hotkey(Log_Data)
                Else
                    txtInput.Focus()
                    Exit Sub
                End If
            Case Keys.O
                If List_Key.Items.Contains("O") = True Then
                    List_Key.Text = "O"
                    List_Name.SelectedIndex = List_Key.SelectedIndex
                    oLog_Load("Keys/" & List_Name.Text & "/Launch.txt")
                    Launch_Hotkey(Log_Data)
                Else
                    txtInput.Focus()
                    Exit Sub
                End If
            Case Keys.P
                If List_Key.Items.Contains("P") = True Then
                    List_Key.Text = "P"
                    List_Name.SelectedIndex = List_Key.SelectedIndex
                    oLog_Load("Keys/" & List_Name.Text & "/Launch.txt")
                    Launch_Hotkey(Log_Data)
                Else
                    txtInput.Focus()
                    Exit Sub
                End If
            Case Keys.Q
                If List_Key.Items.Contains("Q") = True Then
                    List_Key.Text = "Q"
                    List_Name.SelectedIndex = List_Key.SelectedIndex
                    oLog_Load("Keys/" & List_Name.Text & "/Launch.txt")
                    Launch_Hotkey(Log_Data)
                Else
                    txtInput.Focus()
                    Exit Sub
                End If
            Case Keys.R
                If List_Key.Items.Contains("R") = True Then
                    List_Key.Text = "R"
                    List_Name.SelectedIndex = List_Key.SelectedIndex
                    oLog_Load("Keys/" & List_Name.Text & "/Launch.txt")
                    Launch_Hotkey(Log_Data)
                Else
                    txtInput.Focus()
                    Exit Sub
                End If
            Case Keys.S
                If List_Key.Items.Contains("S") = True Then
                    List_Key.Text = "S"
                    List_Name.SelectedIndex = List_Key.SelectedIndex
                    oLog_Load("Keys/" & List_Name.Text & "/Launch.txt")
                    Launch_Hotkey(Log_Data)
                Else
                    txtInput.Focus()
                    Exit Sub
                End If
            Case Keys.T
                If List_Key.Items.Contains("T") = True Then
                    List_Key.Text = "T"
                    List_Name.SelectedIndex = List_Key.SelectedIndex
                    oLog_Load("Keys/" & List_Name.Text & "/Launch.txt")
                    Launch_Hotkey(Log_Data)
                Else
                    txtInput.Focus()
                    Exit Sub
                End If
            Case Keys.U
                If List_Key.Items.Contains("U") = True Then
                    List_Key.Text = "U"
                    List_Name.SelectedIndex = List_Key.SelectedIndex
                    oLog_Load("Keys/" & List_Name.Text & "/Launch.txt")
                    Launch_Hotkey(Log_Data)
                Else
                    txtInput.Focus()
                    Exit Sub
                End If
            Case Keys.V
                If List_Key.Items.Contains("V") = True Then
                    List_Key.Text = "V"
                    List_Name.SelectedIndex = List_Key.SelectedIndex
                    oLog_Load("Keys/" & List_Name.Text & "/Launch.txt")
                    Launch_Hotkey(Log_Data)
                Else
                    txtInput.Focus()
                    Exit Sub
                End If
            Case Keys.W
                If List_Key.Items.Contains("W") = True Then
                    List_Key.Text = "W"
                    List_Name.SelectedIndex = List_Key.SelectedIndex
                    oLog_Load("Keys/" & List_Name.Text & "/Launch.txt")
                    Launch_Hotkey(Log_Data)
                Else
                    txtInput.Focus()
                    Exit Sub
                End If
            Case Keys.X
                If List_Key.Items.Contains("X") = True Then
                    List_Key.Text = "X"
                    List_Name.SelectedIndex = List_Key.SelectedIndex
                    oLog_Load("Keys/" & List_Name.Text & "/Launch.txt")
                    Launch_Hotkey(Log_Data)
                Else
                    txtInput.Focus()
                    Exit Sub
                End If
            Case Keys.Y
                If List_Key.Items.Contains("Y") = True Then
                    List_Key.Text = "Y"
                    List_Name.SelectedIndex = List_Key.SelectedIndex
                    oLog_Load("Keys/" & List_Name.Text & "/Launch.txt")
                    Launch_Hotkey(Log_Data)
                Else
                    txtInput.Focus()
                    Exit Sub
                End If
            Case Keys.Z
                If List_Key.Items.Contains("Z") = True Then
                    List_Key.Text = "Z"
                    List_Name.SelectedIndex = List_Key.SelectedIndex
                    oLog_Load("Keys/" & List_Name.Text & "/Launch.txt")
                    Launch_Hotkey(Log_Data)
                Else
                    txtInput.Focus()
                    Exit Sub
                End If
        End Select
        ' Reached after a launch attempt, even one that failed and showed an alert, and for every
        ' key with no Case, such as Escape or an arrow key.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each tick adds one and redraws the bar. For example at 250 ticks the bar shows 25; at 15
    ''' ticks 1.5 is passed to CInt, which rounds halves to even and gives 2.
    ''' </summary>
    Private Sub Counter_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Counter.Tick
        Delay_Counter += 1
        Field_Progress.Value = CInt(Delay_Counter / 10)

        ' Closing at exactly 1000 ticks matches the bar's value of 100, so the popup disappears
        ' just as the bar is full.
        If Delay_Counter = 1000 Then
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Any height other than 98 collapses back to 98, so the link always toggles between the two
    ''' sizes even if the height was changed elsewhere.
    ''' </summary>
    Private Sub cmdQuickView_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles cmdQuickView.LinkClicked
        If Me.Height = 98 Then
            Me.Height = 274
        Else
            Me.Height = 98
        End If
        ' Focus returns to txtInput so key presses still reach the KeyDown handler after the link
        ' is clicked.
        txtInput.Focus()
    End Sub

    ''' <summary>
    ''' Unrecognised values of Current_Language match no case and leave the controls with whatever
    ''' text they already hold.
    ''' </summary>
    Public Sub oInitiateTranslation()
        Select Case Current_Language
            Case "English" : Call oTranslate_English()
            Case "French" : Call oTranslate_French()
        End Select
    End Sub

    ''' <summary>
    ''' Labels for the title and the three links, in English.
    ''' </summary>
    Public Sub oTranslate_English()
        mTitle.Text = "Use Combination Now"
        cmdEdit.Text = "Edit Keys"
        cmdCancel.Text = "Cancel"
        cmdQuickView.Text = "Quick View"
    End Sub

    ''' <summary>
    ''' Same four labels as the English version, in French, so both methods must be changed together
    ''' when a label is added.
    ''' </summary>
    Public Sub oTranslate_French()
        mTitle.Text = "Combinaison utiliser maintenant"
        cmdEdit.Text = "Modifier"
        cmdCancel.Text = "Annuler"
        cmdQuickView.Text = "Aperçu rapide"
    End Sub

    ''' <summary>
    ''' This form closes before Hotkeys_Main.oGraphics_Show is called, so the editor opens without
    ''' the popup still showing.
    ''' </summary>
    Private Sub cmdEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEdit.Click
        Me.Close()
        Hotkeys_Main.oGraphics_Show()
    End Sub

    ''' <summary>
    ''' Cancel only closes; nothing is launched and the lists are left unchanged.
    ''' </summary>
    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' This and the List_Name handler mirror each other's selection. Setting one list's
    ''' SelectedIndex raises the other's handler, which writes back the same index; a ListBox raises
    ''' SelectedIndexChanged only when the index actually changes, so the exchange stops after one
    ''' round.
    ''' </summary>
    Private Sub List_Key_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles List_Key.SelectedIndexChanged
        List_Name.SelectedIndex = List_Key.SelectedIndex
        txtInput.Focus()
    End Sub

    ''' <summary>
    ''' Keeps the key list on the same row as the name list and hands focus back so typed keys still
    ''' reach txtInput.
    ''' </summary>
    Private Sub List_Name_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles List_Name.SelectedIndexChanged
        List_Key.SelectedIndex = List_Name.SelectedIndex
        txtInput.Focus()
    End Sub

    ''' <summary>
    ''' Clicking the surrounding area gives focus back to txtInput so the popup keeps reacting to
    ''' key presses.
    ''' </summary>
    Private Sub Field_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Field.MouseClick
        txtInput.Focus()
    End Sub

    ''' <summary>
    ''' Launches the row that is already selected. Unlike the List_Name handler it has no Try block,
    ''' so an exception from oLog_Load is not caught here.
    ''' </summary>
    Private Sub List_Key_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles List_Key.MouseDoubleClick
        ' A name of "No Hotkeys" is treated as a placeholder and is never launched; the form stays
        ' open.
        If List_Name.Text = "No Hotkeys" Then
            Exit Sub
        End If
        ' Both lists are already aligned by the SelectedIndexChanged handlers; this repeats the
        ' alignment before the name is read.
        List_Key.SelectedIndex = List_Name.SelectedIndex
        oLog_Load("Keys/" & List_Name.Text & "/Launch.txt")
        Launch_Hotkey(Log_Data)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Does the same as the List_Key double-click, but the empty Then branch skips the placeholder,
    ''' and the Catch discards any exception, so a failure before Me.Close leaves the popup open
    ''' with no message.
    ''' </summary>
    Private Sub List_Name_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles List_Name.MouseDoubleClick
        Try
            If List_Name.Text = "No Hotkeys" Then
            Else
                oLog_Load("Keys/" & List_Name.Text & "/Launch.txt")
                Launch_Hotkey(Log_Data)
                Me.Close()
            End If
        Catch ex As Exception
        End Try
    End Sub

End Class
