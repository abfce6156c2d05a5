<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the real Form1 as a user does: fills Steps 1 and 4, checks a Step 2 choice, picks from
''' Step 3, clicks Add To Code, then saves to a temp folder and reads the .lua file back.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance of this class for each test and disposes it afterwards, so every
    ''' Fact gets its own Form1 and its own empty temp folder.
    ''' </summary>
    Private ReadOnly form As New LUA.Form1
    ''' <summary>
    ''' A random name under the temp path, so the folder is new and unused, and Dispose can delete
    ''' it along with everything Save wrote.
    ''' </summary>
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    ' The titles of the dialogs that AnswerNextDialog answered, in order.
    Private ReadOnly answered As New List(Of String)
    ' Each Step 2 choice with its Add To Code button and the Step 3 boxes that its handler checks,
    ' in the order it checks them, and each box's placeholder.
    Private ReadOnly choices As (RadioButton, Button, ComboBox())() = {
        (form.radVeh, form.btnAddTo, {form.cmbVeh}),
        (form.radChar, form.btnAddTo2, {form.cmbChar}),
        (form.radCharWep, form.btnAddTo3, {form.cmbWeapon, form.cmbChar}),
        (form.radGiveWeapon, form.btnAddTo4, {form.cmbWeapon}),
        (form.radRe, form.btnAddTo9, New ComboBox() {})}
    ''' <summary>
    ''' The text each box shows before anything is picked. The visibility test expects a handler to
    ''' reset its boxes to this text, and the alert test types it back in to leave a box unpicked.
    ''' </summary>
    Private ReadOnly placeholders As New Dictionary(Of ComboBox, String) From {
        {form.cmbPerMType, "Message Type"}, {form.cmbVeh, "Vehicle"}, {form.cmbChar, "Character"}, {form.cmbWeapon, "Weapon"}}

    ''' <summary>
    ''' These values feed every expected block. Message Type index 1 gives the "ppage" else line,
    ''' "shop" gives the file name shop.lua, and the price, message parts and Say text fill the
    ''' lines that Block writes.
    ''' </summary>
    Public Sub New()
        Directory.CreateDirectory(folder)
        form.Show()
        form.txtCommand.Text = "!tank"
        form.cmbPerMType.SelectedIndex = 1
        form.txtPerM1.Text = "You need"
        form.txtPrice.Text = "500"
        form.txtPerM2.Text = "credits"
        form.txtSay.Text = "bought a tank"
        form.txtFileName.Text = "shop"
    End Sub

    ''' <summary>
    ''' The delete is recursive, so it also removes the shop subfolder that a V2 save creates.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        form.Close()
        Directory.Delete(folder, True)
    End Sub

    ''' <summary>Clicks the button named buttonText in the next dialog that opens over the form.</summary>
    Private Sub AnswerNextDialog(buttonText As String)
        ' The timer ticks on the UI thread. The modal dialog that the next click opens keeps
        ' pumping messages, so Tick still runs while PerformClick is blocked. The timer must
        ' therefore be started before the click that opens the dialog.
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                ' The main form is skipped because its own buttons could match the text. CanSelect
                ' is false until a button is visible and enabled, so the click waits for the
                ' dialog to be fully shown.
                For Each dialog As Form In Application.OpenForms
                    Dim button = If(dialog Is form, Nothing, FindButton(dialog, buttonText))
                    If button IsNot Nothing AndAlso button.CanSelect Then
                        ' Stopping before the click keeps this timer from also answering a later
                        ' dialog. The Return leaves the OpenForms loop before the click closes a
                        ' form.
                        timer.Stop()
                        answered.Add(dialog.Text)
                        button.PerformClick()
                        Return
                    End If
                Next
            End Sub
        timer.Start()
    End Sub

    ''' <summary>
    ''' A depth-first search through nested containers. It returns the first Button whose Text
    ''' matches, or Nothing if none does.
    ''' </summary>
    Private Shared Function FindButton(parent As Control, buttonText As String) As Button
        For Each child As Control In parent.Controls
            If TypeOf child Is Button AndAlso child.Text = buttonText Then Return child
            Dim found = FindButton(child, buttonText)
            If found IsNot Nothing Then Return found
        Next
        Return Nothing
    End Function

    ''' <summary>Saves to the temp folder through the folder dialog and returns the file written.</summary>
    Private Function Save() As String
        ' Presetting the path means that pressing OK in the folder dialog selects the temp folder.
        form.FolderBrowserDialog1.SelectedPath = folder
        AnswerNextDialog("OK")
        form.btnSave.PerformClick()
        ' V1 writes straight into the chosen folder. Any other version writes into a subfolder
        ' named after the file name, for example folder\shop\shop.lua.
        Dim file = If(form.radV1.Checked, Path.Combine(folder, "shop.lua"), Path.Combine(folder, "shop", "shop.lua"))
        Return System.IO.File.ReadAllText(file)
    End Function

    ''' <summary>
    ''' Builds one expected chat block from the constructor's values. It starts with a line break,
    ''' and each success line is indented six spaces and ends with CRLF. For example,
    ''' Block("Grant_Refill(...)") puts that line between "local pos = ..." and the "msg %s bought a
    ''' tank" line.
    ''' </summary>
    Private Function Block(ParamArray successLines As String()) As String
        Dim nl = vbCrLf
        Return nl & "if Message == ""!tank"" then" & nl &
            "   if Purchase_Item(Get_GameObj(pID), 500) == 1 then" & nl &
            "      local pos = Get_Position(Get_GameObj(pID))" & nl &
            String.Join("", successLines.Select(Function(l) "      " & l & nl)) &
            "      InputConsole(""msg %s bought a tank"", Get_Player_Name_By_ID(pID))" & nl &
            "   else" & nl &
            "      InputConsole(""ppage %d You need 500 credits"", pID)" & nl &
            "   end" & nl & "end" & nl
    End Function

    ''' <summary>
    ''' The expected Give Vehicle lines. They place the vehicle 5 units ahead along the player's
    ''' facing, converted from degrees to radians, and 3 units up.
    ''' </summary>
    Private Shared ReadOnly VehicleLines As String() = {
        "X = 5*math.cos(Get_Facing(Get_GameObj(pID))*(math.pi / 180))",
        "Y = 5*math.sin(Get_Facing(Get_GameObj(pID))*(math.pi / 180))",
        "local pos2 = Vector3(X+pos:GetX(), Y+pos:GetY(), pos:GetZ()+3)",
        "veh = Create_Object(""CnC_GDI_Mammoth_Tank"", pos2)"}

    <Fact>
    Public Sub StartOpensTheMainWindowWithEveryStep()
        ' This checks that the program starts from Form1.
        Assert.Equal(GetType(LUA.Form1), GetType(LUA.Form1).Assembly.EntryPoint.DeclaringType)
        Assert.Equal("LUA Code Generator V0.1", form.Text)
        Dim boxes = {form.gbStep1, form.gbStep2, form.gbStep3, form.gbStep4, form.GroupBox2, form.GroupBox1}
        Assert.Equal({"Step 1", "Step 2", "Step 3", "Step 4", "Step 5", "LUA Version"}, boxes.Select(Function(b) b.Text))
        Assert.All(boxes, Sub(b) Assert.True(b.Visible))
        Assert.Equal("Help", form.Menu.MenuItems(0).Text)
    End Sub

    <Fact>
    Public Sub EachStep2ChoiceShowsOnlyItsOwnBoxesAndButton()
        Dim step3Boxes = {form.cmbVeh, form.cmbChar, form.cmbWeapon}
        ' Character and Weapon are shared: going from Give Character and Weapon to Give Character
        ' must keep the Character box.
        For Each choice In {choices(2), choices(1), choices(0), choices(2), choices(3), choices(4)}
            For Each box In step3Boxes
                box.Text = "picked"
            Next
            choice.Item1.Checked = True
            For Each other In choices
                ' Exactly one Add To Code button is visible: the one belonging to the checked
                ' choice.
                Assert.Equal(other.Item2 Is choice.Item2, other.Item2.Visible)
            Next
            For Each box In step3Boxes
                Dim own = choice.Item3.Contains(box)
                Assert.Equal(own, box.Visible)
                ' The boxes were set to "picked" beforehand, so this only passes if the handler
                ' reset its own boxes to their placeholders.
                If own Then Assert.Equal(placeholders(box), box.Text)
            Next
        Next
    End Sub

    <Fact>
    Public Sub AddGiveVehicleWritesItsBlock()
        form.radVeh.Checked = True
        form.cmbVeh.SelectedItem = "CnC_GDI_Mammoth_Tank"
        form.btnAddTo.PerformClick()
        Dim saved = Save()
        Assert.Contains(Block(VehicleLines), saved)
        ' Without V2f, the vehicle block ends at Create_Object with no Set_Facing line.
        Assert.DoesNotContain("Set_Facing", saved)
    End Sub

    <Fact>
    Public Sub AddGiveVehicleWithV21AddsSetFacingAndSavesInTheSubfolder()
        form.radV2f.Checked = True
        form.radVeh.Checked = True
        form.cmbVeh.SelectedItem = "CnC_GDI_Mammoth_Tank"
        form.btnAddTo.PerformClick()
        ' V2f adds one more line that turns the vehicle to the player's facing minus 180. Save
        ' reads the file from the subfolder because V1 is not checked.
        Assert.Contains(Block(VehicleLines.Append("Set_Facing(veh, Get_Facing(Get_GameObj(pID))-180)").ToArray()), Save())
    End Sub

    <Fact>
    Public Sub AddGiveCharacterWritesItsBlock()
        form.radChar.Checked = True
        form.cmbChar.SelectedItem = "CnC_Sydney"
        form.btnAddTo2.PerformClick()
        Assert.Contains(Block("Change_Character(Get_GameObj(pID), ""CnC_Sydney"")"), Save())
    End Sub

    <Fact>
    Public Sub AddGiveCharacterAndWeaponWritesItsBlock()
        form.radCharWep.Checked = True
        form.cmbChar.SelectedItem = "CnC_Sydney"
        form.cmbWeapon.SelectedItem = "POW_Railgun_Player"
        form.btnAddTo3.PerformClick()
        Assert.Contains(Block("Change_Character(Get_GameObj(pID), ""CnC_Sydney"")",
                              "Grant_Powerup(Get_GameObj(pID), ""POW_Railgun_Player"")"), Save())
    End Sub

    <Fact>
    Public Sub AddGiveWeaponWritesItsBlock()
        form.radGiveWeapon.Checked = True
        form.cmbWeapon.SelectedItem = "POW_Railgun_Player"
        form.btnAddTo4.PerformClick()
        Assert.Contains(Block("Grant_Powerup(Get_GameObj(pID), ""POW_Railgun_Player"")"), Save())
    End Sub

    <Fact>
    Public Sub AddRefillWritesItsBlock()
        form.radRe.Checked = True
        form.btnAddTo9.PerformClick()
        Assert.Contains(Block("Grant_Refill(Get_GameObj(pID))",
                              "Grant_Powerup(Get_GameObj(pID), ""CnC_POW_Ammo_ClipMax"")"), Save())
    End Sub

    <Fact>
    Public Sub Step4MessageTypesAndPriceMakeTheElseLine()
        ' txtPrice2 already mirrors the "500" typed into txtPrice by the constructor.
        Assert.Equal("500", form.txtPrice2.Text)
        form.radRe.Checked = True
        ' Each click adds a separate block, so the three else lines appear in the order of indexes
        ' 0, 1 and 2.
        For index = 0 To 2
            form.cmbPerMType.SelectedIndex = index
            form.btnAddTo9.PerformClick()
        Next
        Dim saved = Save()
        ' Only the else lines contain ", pID)". The other lines have "(pID))" or "(pID), 500", so
        ' they are filtered out.
        Dim elseLines = saved.Split({vbCrLf}, StringSplitOptions.None).Where(Function(l) l.Contains(", pID)"))
        Assert.Equal({"pamsg", "ppage", "page"}.Select(Function(t) "      InputConsole(""" & t & " %d You need 500 credits"", pID)"), elseLines)
    End Sub

    <Fact>
    Public Sub SaveV1WritesHeaderBlocksInOrderAndFooter()
        form.radV1.Checked = True
        form.radRe.Checked = True
        form.btnAddTo9.PerformClick()
        form.radGiveWeapon.Checked = True
        form.cmbWeapon.SelectedItem = "POW_Railgun_Player"
        form.btnAddTo4.PerformClick()
        Dim saved = Save()
        Assert.StartsWith("--LUA File generated by:", saved)
        ' The three CRLFs are OnChat's own blank line followed by the leading break of the first
        ' block. Index 0 would mean no comment header came before it.
        Dim header = saved.IndexOf("function OnChat(pID, Type, Message)" & vbCrLf & vbCrLf & vbCrLf & "if Message ==")
        Dim refill = saved.IndexOf("Grant_Refill")
        Dim weapon = saved.IndexOf("POW_Railgun_Player")
        ' The last block's two "end" lines, then OnChat's own "end", then a blank line before the
        ' next function.
        Dim footer = saved.IndexOf("end" & vbCrLf & "end" & vbCrLf & "end" & vbCrLf & vbCrLf & "function OnPlayerJoin(pID, Nick)")
        Assert.True(header > 0 AndAlso header < refill AndAlso refill < weapon AndAlso weapon < footer)
        Assert.EndsWith("function OnObjectCreate(Object)" & vbCrLf & vbCrLf & "end", saved)
        ' A V1 save creates no subfolder.
        Assert.False(Directory.Exists(Path.Combine(folder, "shop")))
    End Sub

    <Fact>
    Public Sub SaveV2WritesIntoTheSubfolderAndReusesIt()
        form.radRe.Checked = True
        form.btnAddTo9.PerformClick()
        Dim first = Save()
        Assert.Contains("Grant_Refill", first)
        ' A second save into the existing subfolder writes the same text again.
        Assert.Equal(first, Save())
        Assert.False(System.IO.File.Exists(Path.Combine(folder, "shop.lua")))
    End Sub

    <Fact>
    Public Sub SaveCancelledWritesNothing()
        form.radRe.Checked = True
        form.btnAddTo9.PerformClick()
        form.FolderBrowserDialog1.SelectedPath = folder
        AnswerNextDialog("Cancel")
        form.btnSave.PerformClick()
        ' Only the folder dialog was answered: no alert or other dialog opened after Cancel.
        Assert.Single(answered)
        Assert.Empty(Directory.GetFileSystemEntries(folder))
    End Sub

    <Fact>
    Public Sub EachAddButtonAlertsAtAPlaceholderAndAddsNothing()
        For Each add In choices
            add.Item1.Checked = True
            ' Every handler checks the Message Type box first. Leave one box at its placeholder and
            ' pick in all the others.
            Dim checkedBoxes = {form.cmbPerMType}.Concat(add.Item3).ToArray()
            For Each unpicked In checkedBoxes
                For Each box In checkedBoxes
                    ' The selection is cleared first so that the box holds no item. The unpicked
                    ' box then shows only the typed placeholder, and the others pick item 1.
                    box.SelectedIndex = -1
                    If box Is unpicked Then box.Text = placeholders(box) Else box.SelectedIndex = 1
                Next
                answered.Clear()
                AnswerNextDialog("OK")
                add.Item2.PerformClick()
                ' Each placeholder gives exactly one dialog titled ALERT, and the handler moves
                ' focus to the box that was left unpicked.
                Assert.Equal({"ALERT"}, answered)
                Assert.True(unpicked.Focused)
            Next
        Next
        ' After all those alerts, the saved file contains no chat block.
        Assert.DoesNotContain("if Message ==", Save())
    End Sub

    <Fact>
    Public Sub HelpAboutOpensForm2()
        form.MenuItem3.PerformClick()
        ' Single also asserts that exactly one About window opened.
        Dim about = Application.OpenForms.OfType(Of LUA.Form2).Single()
        Assert.True(about.Visible)
        Assert.Equal("LUA Code Generator V0.1", about.Label1.Text)
        ' Dispose closes only the main form, so the About window is closed here.
        about.Close()
    End Sub
End Class
