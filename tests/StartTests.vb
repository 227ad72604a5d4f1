Imports zalreVan

' Tests of the program's start, its settings and the amount speller.
<Collection("UI")>
Public Class StartTests

    ''' <summary>Runs the program as it starts; once its main menu shows, hands the menu to onMenu, which closes it.</summary>
    Private Shared Sub RunTheProgram(onMenu As Action(Of FormMainMenu))
        ' Application.Idle fires each time the message queue empties, so this flag keeps onMenu
        ' from running more than once even if Idle fires again before the menu has closed.
        Dim shown = False
        Dim onIdle As EventHandler =
            Sub(s, e)
                ' Idle can fire before the main menu exists or is shown, so the handler waits
                ' until a visible FormMainMenu is open.
                Dim menu = Application.OpenForms.OfType(Of FormMainMenu)().FirstOrDefault()
                If menu Is Nothing OrElse Not menu.Visible OrElse shown Then Return
                shown = True
                onMenu(menu)
            End Sub
        ' The handler must be attached before Run, because Run blocks until the main form closes;
        ' onMenu therefore has to close the menu, or the test never returns.
        AddHandler Application.Idle, onIdle
        Try
            Call New Global.zalreVan.My.MyApplication().Run(New String() {})
        Finally
            ' Application.Idle is shared, so the handler is detached even on failure; otherwise
            ' later tests would call this onMenu again.
            RemoveHandler Application.Idle, onIdle
        End Try
    End Sub

    <Fact>
    Public Sub StartOpensMainMenuWithItems()
        Dim items As New List(Of String)
        RunTheProgram(Sub(menu)
                          For Each item As ToolStripItem In menu.MenuStrip1.Items
                              items.Add(item.Name)
                          Next
                          items.Add(menu.ToolStripStatusLabel_Network.Name)
                          menu.Close()
                      End Sub)
        ' Once Run has returned, the menu and every form it opened should have closed.
        Assert.Equal(0, Application.OpenForms.Count)
        For Each name In {"设置ToolStripMenuItem", "订单ToolStripMenuItem", "客户ToolStripMenuItem", "更新ToolStripMenuItem", "图片下单ToolStripMenuItem", "图片墙下单ToolStripMenuItem", "ToolStripStatusLabel_Network"}
            Assert.Contains(name, items)
        Next
    End Sub

    <Fact>
    Public Sub SavedLockIsInForceWhenTheProgramStarts()
        ' The lock is saved and then reloaded, so the program reads isLock from the stored
        ' settings as it would on a real start.
        Dim settings = Global.zalreVan.My.Settings
        settings.isLock = True
        settings.Save()
        settings.Reload()
        TestDatabase.Use()
        Dim enabled As New List(Of Boolean)
        Try
            RunTheProgram(Sub(menu)
                              enabled.AddRange({menu.设置ToolStripMenuItem.Enabled, menu.订单ToolStripMenuItem.Enabled, menu.客户ToolStripMenuItem.Enabled, menu.更新ToolStripMenuItem.Enabled})
                              ' These clicks open the two order screens, whose controls are then
                              ' read through their My.Forms default instances.
                              menu.图片下单ToolStripMenuItem.PerformClick()
                              menu.图片墙下单ToolStripMenuItem.PerformClick()
                              Dim forms = Global.zalreVan.My.MyProject.Forms
                              enabled.AddRange({forms.FormOrderPIC2012.ButtonReset.Enabled, forms.FormOrderPIC2012.LinkLabelConfig.Enabled, forms.FormOrderPIC2012.LinkLabelUpdate.Enabled})
                              enabled.AddRange({forms.FormOrderPic2013.ButtonReset.Enabled, forms.FormOrderPic2013.LinkLabelConfig.Enabled, forms.FormOrderPic2013.LinkLabelUpdate.Enabled})
                              forms.FormOrderPIC2012.Close()
                              forms.FormOrderPic2013.Close()
                              menu.Close()
                          End Sub)
        Finally
            ' The lock is cleared and saved in Finally, so later tests start unlocked even when
            ' this one fails.
            settings.isLock = False
            settings.Save()
        End Try
        ' The list holds 4 menu items plus 3 controls on each order screen, 10 values in all, and
        ' each must be disabled.
        Assert.Equal(Enumerable.Repeat(False, 10), enabled)
    End Sub

    ' A setting saved by a screen is read back when the program starts again. The program runs in an
    ' app domain of its own, as its own exe, so that its settings go where the program's go.
    <Fact>
    Public Sub SettingSavedByAScreenIsThereAfterARestart()
        Dim exe = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "zalreVan.exe")
        ' The new domain uses the program's own base directory and exe.config, so My.Settings
        ' loads and saves as the program does.
        Dim domain = AppDomain.CreateDomain("zalreVan", Nothing, New AppDomainSetup With {.ApplicationBase = AppDomain.CurrentDomain.BaseDirectory, .ConfigurationFile = exe & ".config"})
        Try
            ' The Idle handler is attached inside the domain before ExecuteAssembly, which runs
            ' the program and blocks until its menu closes.
            domain.DoCallBack(AddressOf HideTheNavigatorOnceStarted)
            domain.ExecuteAssembly(exe)
            ' App domains share no objects, so the setting is read in the program's domain and
            ' passed back through SetData and GetData.
            domain.DoCallBack(AddressOf ReadTheSettingsBack)
            Assert.False(CBool(domain.GetData("Order2010PIC_showNaviBar")))
        Finally
            AppDomain.Unload(domain)
        End Try
    End Sub

    Private Shared Sub HideTheNavigatorOnceStarted()
        ' This handler is never removed; it checks at each idle until a visible menu appears.
        AddHandler Application.Idle,
            Sub(s, e)
                Dim menu = Application.OpenForms.OfType(Of FormMainMenu)().FirstOrDefault()
                If menu Is Nothing OrElse Not menu.Visible Then Return
                TestDatabase.Use()
                menu.图片下单ToolStripMenuItem.PerformClick()
                Dim screen = Global.zalreVan.My.MyProject.Forms.FormOrderPIC2012
                screen.ButtonHide.PerformClick()
                screen.Close()
                menu.Close()
            End Sub
    End Sub

    Private Shared Sub ReadTheSettingsBack()
        ' Reload reads the saved values, so the assertion sees what the screen stored, not a value
        ' left in memory.
        Global.zalreVan.My.Settings.Reload()
        AppDomain.CurrentDomain.SetData("Order2010PIC_showNaviBar", Global.zalreVan.My.Settings.Order2010PIC_showNaviBar)
    End Sub

    <Theory>
    <InlineData("12.50", "Dwanaście Złotych i Pięćdziesiąt groszy")>
    <InlineData("1000000", "Jeden Milion Złotych")>
    <InlineData("5000", "Pięć Tysięcy Złotych")>
    <InlineData("12000", "Dwanaście Tysięcy Złotych")>
    <InlineData("21000", "Dwadzieścia Jeden Tysięcy Złotych")>
    Public Sub CurrencySpellSpellsAmounts(amount As String, expected As String)
        ' InvariantCulture makes "12.50" parse as twelve and a half on any machine, and Trim drops
        ' surrounding spaces before the comparison.
        Dim spelled = CurrencySpell.Convert(Decimal.Parse(amount, Globalization.CultureInfo.InvariantCulture), CurrencySpell.CurrencyType.Dollar)
        Assert.Equal(expected, spelled.Trim())
    End Sub
End Class
