Imports System.Collections.Generic
Imports System.IO
Imports System.Reflection
Imports Xunit

''' <summary>
''' xUnit builds a new instance for each test and disposes it afterwards, so every test gets its own
''' temporary folder, form and dialog log.
''' </summary>
Public Class MainFormTests
    Implements IDisposable

    ''' <summary>
    ''' A random name under the temp path keeps parallel or repeated runs from sharing extracted
    ''' files.
    ''' </summary>
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Private ReadOnly form As New Skinpack_Selector_Main_Form()
    ''' <summary>
    ''' Answering adds the type name of each modal dialog it answers, so tests can check how many
    ''' dialogs a step opened and which kinds.
    ''' </summary>
    Private ReadOnly dialogs As New List(Of String)

    Public Sub New()
        Directory.CreateDirectory(folder)
        ' Installs and Clean work inside the form's path box, so pointing it at the temporary
        ' folder keeps all output there.
        form.txtPath.Text = folder
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
        ' The recursive delete removes whatever the test extracted, including nested nation and
        ' pack folders.
        Directory.Delete(folder, True)
    End Sub

    ''' <summary>The program's own start, with OnCreateMainForm reachable.</summary>
    Private Class Start
        Inherits Global.EvreBex.My.MyApplication

        Public Function CreateMainForm() As Form
            ' OnCreateMainForm is protected on the application base, so this subclass calls it and
            ' then reads the MainForm it assigned.
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    ''' <summary>Raises an event through the control's own On... method, so that its Handles join runs.</summary>
    Private Shared Sub Raise(target As Control, method As String)
        ' NonPublic and Instance are needed because the On... methods are protected; a misspelt
        ' name makes GetMethod return Nothing and the Invoke fails.
        target.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, {EventArgs.Empty})
    End Sub

    ''' <summary>Runs the action while a timer accepts (or cancels) each dialog that it opens, noting the dialog's type.</summary>
    Private Sub Answering(action As Action, Optional cancel As Boolean = False)
        ' A Windows Forms timer ticks only while a message loop pumps, which a modal dialog's own
        ' loop does, so the tick runs while the action is blocked in that dialog.
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   For Each open As Form In Application.OpenForms
                                       ' The main form is not modal, so only the dialogs
                                       ' themselves match; a dialog with no AcceptButton is never
                                       ' answered and would block the test.
                                       If open.Modal AndAlso open.AcceptButton IsNot Nothing Then
                                           dialogs.Add(open.GetType().Name)
                                           ' With cancel set, a dialog that has no CancelButton is
                                           ' still accepted.
                                           CType(If(cancel AndAlso open.CancelButton IsNot Nothing, open.CancelButton, open.AcceptButton), Button).PerformClick()
                                           ' Clicking closes the dialog and changes OpenForms, so
                                           ' enumeration stops after one dialog per tick.
                                           Exit For
                                       End If
                                   Next
                               End Sub
        timer.Start()
        Try
            action()
        Finally
            ' Disposing stops the timer, so it cannot answer dialogs opened later in another test.
            timer.Dispose()
        End Try
    End Sub

    Private Function Files(pattern As String) As String()
        ' The search is recursive, so files inside nation and pack folders are all found.
        Return Directory.GetFiles(folder, pattern, SearchOption.AllDirectories)
    End Function

    <Fact>
    Public Sub StartOpensTheMainFormWithItsResources()
        ' This form is separate from the form field; it comes from the same start-up path as the
        ' program.
        Dim main As Skinpack_Selector_Main_Form = CType(New Start().CreateMainForm(), Skinpack_Selector_Main_Form)
        Try
            ' Show raises Load, whose dialogs are answered while Show waits.
            Answering(Sub() main.Show())
            Assert.True(main.Visible)
            Assert.NotNull(main.Icon)
            Assert.NotNull(main.PBFront.Image)
            Assert.NotNull(main.PBRechts.Image)
            Assert.NotNull(main.pbClan.Image)
            Assert.Equal({"TPGermany", "TPUSA", "TPChina", "TPFrance", "TPUK", "TPItaly", "TPSweden", "TPPoland", "TPUSSR"},
                         main.TCNations.TabPages.Cast(Of TabPage)().Select(Function(page) page.Name))
        Finally
            main.Close()
        End Try
    End Sub

    <Fact>
    Public Sub LoadAsksForTheGameFolderAndPointsAtItsVehicles()
        ' The folder dialog returns this preset path when its accept button is clicked.
        form.fbdPath.SelectedPath = folder
        Answering(Sub() Raise(form, "OnLoad"))
        Assert.Equal(folder & "\res_mods\1.4.1.1\vehicles\", form.txtPath.Text)
        Assert.Equal("Initial loading completed.", form.lblStatus.Text)
        Assert.Equal(100, form.PBInstallation.Value)
        ' Load opened two dialogs and both were accepted.
        Assert.Equal(2, dialogs.Count)
    End Sub

    <Fact>
    Public Sub ChangePathPointsAtThePickedGameFoldersVehicles()
        Dim picked = Path.Combine(folder, "mods")
        Directory.CreateDirectory(picked)
        form.fbdPath.SelectedPath = picked
        Answering(Sub() Raise(form.cmdPath, "OnClick"))
        Assert.Equal(picked & "\res_mods\1.4.1.1\vehicles\", form.txtPath.Text)
    End Sub

    <Fact>
    Public Sub ACancelledFolderChoiceLeavesNoPathAndTheInstallsWaitForOne()
        ' Clearing the path means the steps below have no folder unless one is picked.
        form.txtPath.Text = ""
        Answering(Sub()
                      Raise(form, "OnLoad")
                      Raise(form.cmdPath, "OnClick")
                      Raise(form.cmdInstallAll, "OnClick")
                  End Sub, cancel:=True)
        Assert.Equal("", form.txtPath.Text)
        ' Load, the path button and Install All opened four dialogs together, each cancelled when
        ' a cancel button existed.
        Assert.Equal(4, dialogs.Count)
        ' The status still holds the load message, so Install All never reached its finish.
        Assert.Equal("Initial loading completed.", form.lblStatus.Text)
    End Sub

    <Fact>
    Public Sub InstallSelectedExtractsOnlyTheTickedPacks()
        form.cbVK2801.Checked = True
        form.cbT32.Checked = True
        Raise(form.cmdInstallSelected, "OnClick")
        ' Both sides are sorted, so the order in which the packs were ticked does not matter.
        Assert.Equal({Path.Combine(folder, "american", "A12_T32", "A12_T32.txt"), Path.Combine(folder, "german", "G66_VK2801", "G66_VK2801.txt")},
                     Files("*").OrderBy(Function(file) file))
        Assert.Equal("Install finished.", form.lblStatus.Text)
    End Sub

    <Fact>
    Public Sub InstallAllExtractsEveryPackIntoTheSevenNationFolders()
        Raise(form.cmdInstallAll, "OnClick")
        Assert.Equal(18, Files("*.txt").Length)
        ' Each pack archive is gone after extraction, so none is left beside the extracted
        ' folders.
        Assert.Empty(Files("*.zip"))
        Assert.Equal({"american", "british", "chinese", "french", "german", "italy", "sweden"},
                     Directory.GetDirectories(folder).Select(Function(nation) Path.GetFileName(nation)).OrderBy(Function(name) name))
        ' The folder name and the file name differ for this pack.
        Assert.True(File.Exists(Path.Combine(folder, "chinese", "Ch19_121", "Ch19_121B.txt")))
        Assert.Equal("Install finished.", form.lblStatus.Text)
        Assert.Equal(100, form.PBInstallation.Value)
    End Sub

    <Fact>
    Public Sub APackWhoseFolderIsThereIsLeftAsItWasAndTheNextStillInstalls()
        Dim existing = Path.Combine(folder, "german", "G89_Leopard1")
        Directory.CreateDirectory(existing)
        File.WriteAllText(Path.Combine(existing, "own.txt"), "")
        form.cbLeopard1.Checked = True
        form.cbVK3002M.Checked = True
        Answering(Sub() Raise(form.cmdInstallSelected, "OnClick"))
        ' The single message box comes from the pack whose folder already existed.
        Assert.Equal({"MessageBoxForm"}, dialogs)
        ' The existing folder keeps only its own file; nothing was extracted into it.
        Assert.Equal({Path.Combine(existing, "own.txt")}, Directory.GetFiles(existing))
        Assert.False(File.Exists(Path.Combine(folder, "german", "G89_Leopard1.zip")))
        Assert.True(File.Exists(Path.Combine(folder, "german", "G96_VK3002M", "G96_VK3002M.txt")))
    End Sub

    <Fact>
    Public Sub CleanEmptiesTheModFolder()
        Directory.CreateDirectory(Path.Combine(folder, "german", "G89_Leopard1"))
        File.WriteAllText(Path.Combine(folder, "german", "G89_Leopard1.zip"), "")
        ' Clean removes the folder's contents but keeps the folder itself.
        Raise(form.cmdClean, "OnClick")
        Assert.True(Directory.Exists(folder))
        Assert.Empty(Directory.GetFileSystemEntries(folder))
    End Sub

    <Fact>
    Public Sub HoverShowsTheFourViewsOfThatVehicle()
        ' Each checkbox maps to the resource prefix of its vehicle's four preview images.
        Dim previews As New Dictionary(Of CheckBox, String) From {
            {form.cbLeopard1, "G89_Leopard1"}, {form.cbVK3002M, "G96_VK3002M"}, {form.cbVK1602, "G26_VK1602"},
            {form.cbVK2801, "G66_VK2801"}, {form.cb88Tiger, "G65_JagdTiger_SdKfz_185"},
            {form.cbSkorpionG, "G114_Rheinmetall_Skorpian"}, {form.cbTiger131, "G137_PzVI_Tiger_217"},
            {form.cbFV4005, "GB83_FV4005"}, {form.cbAMX1375, "F16_AMX_13_75"}, {form.cbELCEven90, "F97_ELC_EVEN_90"},
            {form.cbG1R, "F11_Renault_G1R"}, {form.cbM56, "A101_m56"}, {form.cbT32, "A12_T32"},
            {form.cbT34B, "A13_T34_hvy_BF"}, {form.cbM6A2E1, "A45_M6A2E1"}, {form.cbSTRVS1, "S22_Strv_S1"},
            {form.cbProgettoM35, "It13_Progetto_M35_mod_46"}, {form.cb121B, "Ch19_121"}}
        For Each preview In previews
            Raise(preview.Key, "OnMouseHover")
            ' The blank placeholder views differ in size only.
            Dim shown = {form.PBFront, form.PBHeck, form.PBLinks, form.PBRechts}.Select(Function(box) box.Image.Size)
            ' Resource names join the prefix with a view suffix, as in G89_Leopard1_Front, in the
            ' same order as the four picture boxes.
            Dim views = {"_Front", "_Heck", "_Links", "_Rechts"}.Select(Function(view) CType(Global.EvreBex.My.Resources.ResourceManager.GetObject(preview.Value & view), Drawing.Bitmap).Size)
            Assert.Equal(views, shown)
        Next
    End Sub
End Class
