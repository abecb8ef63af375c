''' <summary>
''' Tests the Favourite window, the Common form, whose ten slot text boxes are named one to ten like
''' their settings. Load fills the boxes from the settings and Button1 saves them. Button2 clears
''' them through the sure dialog, Button3 and Button14 switch copy mode on and off, Button4 to
''' Button13 each copy one slot, and Button15 opens You. Each test starts from a fresh window made
''' by OpenFavourite.
''' </summary>
Public Class FavouriteTests

    ''' <summary>
    ''' These are both control names on Common and setting names, so one loop can match each box to
    ''' its setting.
    ''' </summary>
    Private Shared ReadOnly Slots As String() = {"one", "two", "three", "four", "five", "six", "seven", "eight", "nine", "ten"}

    ' A fresh Favourite window, shown so that Common_Load runs and its buttons can be clicked.
    Private Shared Function OpenFavourite() As Emotiworld_1._0._2.Common
        ' Setting the default instance to Nothing drops any earlier window, so the next access
        ' builds a new one and its Load reads the current settings.
        App.Forms.Common = Nothing
        App.Forms.Common.Show()
        Return App.Forms.Common
    End Function

    Private Shared Function CopyButtons(common As Form) As Button()
        ' Range(4, 10) yields 4 through 13, the ten copy buttons in slot order: Button4 is slot
        ' one and Button13 is slot ten.
        Return Enumerable.Range(4, 10).Select(Function(i) DirectCast(common.Controls("Button" & i), Button)).ToArray()
    End Function

    ' Copy mode off: every copy button disabled, and Button3 shown in place of Button14.
    Private Shared Sub AssertCopyModeOff(common As Emotiworld_1._0._2.Common)
        Assert.All(CopyButtons(common), Sub(b) Assert.False(b.Enabled))
        Assert.True(common.Button3.Visible)
        Assert.False(common.Button14.Visible)
    End Sub

    <Fact>
    Public Sub LoadShowsTheTenSettingsWithCopyModeOff()
        For Each slot In Slots
            ' The settings are written before OpenFavourite so that the fresh window's Load picks
            ' them up.
            App.Settings(slot) = "saved " & slot
        Next
        Dim common = OpenFavourite()
        For Each slot In Slots
            Assert.Equal("saved " & slot, common.Controls(slot).Text)
        Next
        AssertCopyModeOff(common)
        common.Close()
    End Sub

    <Fact>
    Public Sub SaveKeepsTheTenBoxesAcrossARestart()
        Dim common = OpenFavourite()
        For Each slot In Slots
            common.Controls(slot).Text = "typed " & slot
        Next
        common.Button1.PerformClick()
        For Each slot In Slots
            Assert.Equal("typed " & slot, App.Settings(slot))
        Next
        ' The program's shutdown writes the settings to user.config, where the next start reads them.
        GetType(ApplicationServices.WindowsFormsApplicationBase).GetMethod("OnShutdown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(App.Application, Nothing)
        ' Overwriting the value in memory and then reloading proves that the value comes from the
        ' file written at shutdown, not from memory.
        App.Settings.one = "not saved"
        App.Settings.Reload()
        Assert.Equal("typed one", App.Settings.one)
        common.Close()
    End Sub

    <Fact>
    Public Sub ClearEmptiesBoxesAndSettingsOnlyAfterYes()
        For Each slot In Slots
            App.Settings(slot) = "saved " & slot
        Next
        Dim common = OpenFavourite()
        common.Button2.PerformClick()
        Assert.True(App.Forms.sure.Visible)
        ' No on the confirmation must leave both the box and the setting as they were loaded.
        App.Forms.sure.Button2.PerformClick()
        Assert.Equal("saved one", common.one.Text)
        Assert.Equal("saved ten", App.Settings.ten)
        common.Button2.PerformClick()
        App.Forms.sure.Button1.PerformClick()
        For Each slot In Slots
            Assert.Equal("", common.Controls(slot).Text)
            Assert.Equal("", App.Settings(slot))
        Next
        common.Close()
    End Sub

    <Fact>
    Public Sub CopyModeEnablesOnlyFilledSlotsAndSwapsTheModeButtons()
        Dim common = OpenFavourite()
        For Each slot In Slots
            common.Controls(slot).Text = ""
        Next
        common.one.Text = ":)"
        common.ten.Text = ":("
        common.Button3.PerformClick()
        ' Only slots one and ten hold text when copy mode starts, so only the first and last copy
        ' buttons are enabled.
        Assert.Equal({True, False, False, False, False, False, False, False, False, True}, CopyButtons(common).Select(Function(b) b.Enabled).ToArray())
        Assert.False(common.Button3.Visible)
        Assert.True(common.Button14.Visible)
        common.Button14.PerformClick()
        AssertCopyModeOff(common)
        common.Close()
    End Sub

    <Fact>
    Public Sub CopyPutsItsOwnSlotOnTheClipboard()
        Dim common = OpenFavourite()
        common.one.Text = "first"
        common.ten.Text = "last"
        common.Button3.PerformClick()
        common.Button4.PerformClick()
        Assert.Equal("first", Clipboard.GetText())
        common.Button13.PerformClick()
        Assert.Equal("last", Clipboard.GetText())
        ' A slot emptied after copy mode went on keeps its button enabled, and copies nothing.
        common.one.Text = ""
        common.Button4.PerformClick()
        Assert.Equal("last", Clipboard.GetText())
        common.Close()
    End Sub

    <Fact>
    Public Sub HelpOpensYou()
        Dim common = OpenFavourite()
        common.Button15.PerformClick()
        Assert.True(App.Forms.You.Visible)
        App.Forms.You.Close()
        common.Close()
    End Sub
End Class
