' Handles the skin selector form, which turns a chosen game folder into a vehicles target path,
' previews each skin and unpacks embedded zip resources into that folder. txtPath is the shared
' state: the load prompt or cmdPath fills it, and both install buttons, the per-nation install
' routines and cmdClean read it. Hovering a tank check box puts four resource images into the
' preview boxes. Both install buttons run the same fixed sequence of nation routines and pass a
' flag that either ignores the check boxes or obeys them. Each tank follows the same order: write
' the embedded zip next to the target, extract it into a new per-tank folder, then delete the zip.
Imports System.IO.Compression
Imports System.IO

Partial Public Class Skinpack_Selector_Main_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The four preview boxes below are filled only by the hover handlers, each with the matching
    ''' _Rechts, _Links, _Heck and _Front resource image, and keep showing the last hovered tank.
    ''' </summary>
    Friend WithEvents PBRechts As PictureBox
    Friend WithEvents PBLinks As PictureBox
    Friend WithEvents PBHeck As PictureBox
    Friend WithEvents PBFront As PictureBox
    ''' <summary>
    ''' Holds the last progress message; the install buttons overwrite it after every nation.
    ''' </summary>
    Friend WithEvents lblStatus As Label
    ''' <summary>
    ''' Set directly to 0, 15, 30, 45, 60, 75, 90 and 100 by the install buttons; nothing else
    ''' drives it.
    ''' </summary>
    Friend WithEvents PBInstallation As ProgressBar
    ''' <summary>
    ''' Target vehicles folder ending in a backslash; an empty value is the only state the install
    ''' buttons refuse.
    ''' </summary>
    Friend WithEvents txtPath As TextBox
    Friend WithEvents fbdPath As FolderBrowserDialog
    ''' <summary>
    ''' Read by InstallGermanTanks only when its flag is False; each box also has a hover handler
    ''' below.
    ''' </summary>
    Friend WithEvents cbVK1602 As CheckBox
    Friend WithEvents cbTiger131 As CheckBox
    Friend WithEvents cbVK2801 As CheckBox
    Friend WithEvents cbVK3002M As CheckBox
    Friend WithEvents cbSkorpionG As CheckBox
    Friend WithEvents cb88Tiger As CheckBox
    Friend WithEvents cbLeopard1 As CheckBox
    Friend WithEvents Label84 As Label
    Friend WithEvents Label85 As Label
    Friend WithEvents Label86 As Label
    Friend WithEvents Label87 As Label
    Friend WithEvents Label88 As Label
    Friend WithEvents Label89 As Label
    Friend WithEvents Label90 As Label
    Friend WithEvents Label91 As Label
    Friend WithEvents Label92 As Label
    Private WithEvents gbSetup As GroupBox

    ''' <summary>
    ''' Runs before the form is first shown, so the message box and folder dialog appear before the
    ''' main window.
    ''' </summary>
    Private Sub Skinpack_Selector_Main_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' The message box is modal, so the folder dialog opens only after it is dismissed.
            MsgBox("Please select the path of your WoT installation.")
            ' A cancelled dialog leaves txtPath empty, and the installs wait for a path.
            If fbdPath.ShowDialog() = DialogResult.OK Then
                txtPath.Text = fbdPath.SelectedPath & "\res_mods\1.4.1.1\vehicles\"
            End If
        Catch ex As Exception
            ' Any exception from the dialog only shows this message; txtPath stays as it was and
            ' loading carries on.
            MsgBox("Could not get the path.Please try it again")
        End Try


        'Standartausgabe nach laden des Programmes 
        lblStatus.Text = "Initial loading completed."
        ' Set to 100 whether or not a path was chosen, so a full bar at start does not mean a path
        ' is set.
        PBInstallation.Value = 100
    End Sub

    Private Sub cmdModHub_Click(sender As Object, e As EventArgs) Handles cmdModHub.Click
        ' Process.Start with a web address hands it to the shell, which opens it in the default
        ' browser.
        System.Diagnostics.Process.Start("https://mods.example/skinpack/")
    End Sub

    ''' <summary>
    ''' Both the picture box and the button are wired here, so either one opens the same page.
    ''' </summary>
    Private Sub pbClan_Click(sender As Object, e As EventArgs) Handles pbClan.Click, cmdClan.Click
        System.Diagnostics.Process.Start("https://clan.example/")
    End Sub

    ''' <summary>
    ''' Passes True to every nation routine, so each tank is written whatever its check box says.
    ''' </summary>
    Private Sub cmdInstallAll_Click(sender As Object, e As EventArgs) Handles cmdInstallAll.Click
        ' Only an exactly empty string is refused; a path of spaces or a folder that no longer
        ' exists passes through to the install routines.
        If txtPath.Text = "" Then
            MsgBox("Please select the path of your WoT installation.")
            Exit Sub
        End If
        Const bAllTanks As Boolean = True

        ' Reset first so the bar starts from zero; with seven nations it then rises by 15 after
        ' each of the first six and ends at 100.
        PBInstallation.Value = 0
        lblStatus.Text = "Installing all skins."
        '------------------------------------------Reihe 1
        'Deutsche Tanks
        InstallGermanTanks(bAllTanks)
        PBInstallation.Value = 15
        lblStatus.Text = "Finished German tanks."
        'Britische Tanks
        InstallBritishTanks(bAllTanks)
        PBInstallation.Value = 30
        lblStatus.Text = "Finished British tanks."
        'Französische Tanks
        InstallFrenchTanks(bAllTanks)
        PBInstallation.Value = 45
        lblStatus.Text = "Finished French tanks."
        'Amerikanische Tanks
        InstallAmericanTanks(bAllTanks)
        PBInstallation.Value = 60
        lblStatus.Text = "Finished American tanks."
        'Schwedische Tanks
        InstallSwedishTanks(bAllTanks)
        PBInstallation.Value = 75
        lblStatus.Text = "Finished Swedish tanks."
        'Itallienische Tanks
        InstallItalyTanks(bAllTanks)
        PBInstallation.Value = 90
        lblStatus.Text = "Finished Italian tanks."
        'Chinesische Tanks
        InstallChineseTanks(bAllTanks)
        PBInstallation.Value = 100
        lblStatus.Text = "Finished Chinese tanks."
        ' Replaces the Chinese status set just before it, so this is the text left once the
        ' handler returns.
        lblStatus.Text = "Install finished."
    End Sub

    ''' <summary>
    ''' Like the load prompt, takes the game folder and adds the res_mods suffix. A cancelled dialog
    ''' leaves txtPath as it was.
    ''' </summary>
    Private Sub cmdPath_Click(sender As Object, e As EventArgs) Handles cmdPath.Click

        If fbdPath.ShowDialog() = DialogResult.OK Then

            txtPath.Text = fbdPath.SelectedPath & "\res_mods\1.4.1.1\vehicles\"
        End If

    End Sub

    ''' <summary>
    ''' Same sequence as cmdInstallAll_Click, but with False each routine installs only the tanks
    ''' whose boxes are checked.
    ''' </summary>
    Private Sub cmdInstallSelected_Click(sender As Object, e As EventArgs) Handles cmdInstallSelected.Click
        If txtPath.Text = "" Then
            MsgBox("Please select the path of your WoT installation.")
            Exit Sub
        End If
        'Variablen deklarieren
        Const bAllTanks As Boolean = False
        PBInstallation.Value = 0
        lblStatus.Text = "Installing selected skins."
        '------------------------------------------Reihe 1
        'Deutsche Tanks
        InstallGermanTanks(bAllTanks)
        PBInstallation.Value = 15
        lblStatus.Text = "Finished German tanks."
        'Britische Tanks
        InstallBritishTanks(bAllTanks)
        PBInstallation.Value = 30
        lblStatus.Text = "Finished British tanks."
        'Französische Tanks
        InstallFrenchTanks(bAllTanks)
        PBInstallation.Value = 45
        lblStatus.Text = "Finished French tanks."
        'Amerikanische Tanks
        InstallAmericanTanks(bAllTanks)
        PBInstallation.Value = 60
        lblStatus.Text = "Finished American tanks."
        'Schwedische Tanks
        InstallSwedishTanks(bAllTanks)
        PBInstallation.Value = 75
        lblStatus.Text = "Finished Swedish tanks."
        'Itallienische Tanks
        InstallItalyTanks(bAllTanks)
        PBInstallation.Value = 90
        lblStatus.Text = "Finished Italian tanks."
        'Chinesische Tanks
        InstallChineseTanks(bAllTanks)
        PBInstallation.Value = 100
        lblStatus.Text = "Finished Chinese tanks."
        lblStatus.Text = "Install finished."
    End Sub

    ''' <summary>
    ''' Deleting the whole vehicles folder also removes every per-tank folder, so a later install no
    ''' longer stops at the "already a folder" message.
    ''' </summary>
    Private Sub cmdClean_Click(sender As Object, e As EventArgs) Handles cmdClean.Click
        Try


            ' Any exception, such as a missing folder, a locked file or an empty path, is shown,
            ' and CreateDirectory is skipped.
            My.Computer.FileSystem.DeleteDirectory(txtPath.Text, FileIO.DeleteDirectoryOption.DeleteAllContents)
            ' Recreates the same path empty, so txtPath still points at an existing folder after a
            ' clean.
            My.Computer.FileSystem.CreateDirectory(txtPath.Text)
        Catch ex As Exception
            MsgBox("Could not clean the vehicle folder: " & ex.Message)
        End Try
    End Sub

    '############################################################################################################Deutsche Skins------------------------------------------------------------------------------------------
    Private Sub cbLeopard1_MouseHover(sender As Object, e As EventArgs) Handles cbLeopard1.MouseHover
        PBFront.Image = My.Resources.G89_Leopard1_Front
        PBHeck.Image = My.Resources.G89_Leopard1_Heck
        PBLinks.Image = My.Resources.G89_Leopard1_Links
        PBRechts.Image = My.Resources.G89_Leopard1_Rechts
    End Sub
    Private Sub cbVK3002M_MouseHover(sender As Object, e As EventArgs) Handles cbVK3002M.MouseHover
        PBFront.Image = My.Resources.G96_VK3002M_Front
        PBHeck.Image = My.Resources.G96_VK3002M_Heck
        PBLinks.Image = My.Resources.G96_VK3002M_Links
        PBRechts.Image = My.Resources.G96_VK3002M_Rechts
    End Sub
    Private Sub cbVK1602_MouseHover(sender As Object, e As EventArgs) Handles cbVK1602.MouseHover
        PBFront.Image = My.Resources.G26_VK1602_Front
        PBHeck.Image = My.Resources.G26_VK1602_Heck
        PBLinks.Image = My.Resources.G26_VK1602_Links
        PBRechts.Image = My.Resources.G26_VK1602_Rechts
    End Sub
    Private Sub cbVK2801_MouseHover(sender As Object, e As EventArgs) Handles cbVK2801.MouseHover
        PBFront.Image = My.Resources.G66_VK2801_Front
        PBHeck.Image = My.Resources.G66_VK2801_Heck
        PBLinks.Image = My.Resources.G66_VK2801_Links
        PBRechts.Image = My.Resources.G66_VK2801_Rechts
    End Sub
    Private Sub cb88Tiger_MouseHover(sender As Object, e As EventArgs) Handles cb88Tiger.MouseHover
        PBFront.Image = My.Resources.G65_JagdTiger_SdKfz_185_Front
        PBHeck.Image = My.Resources.G65_JagdTiger_SdKfz_185_Heck
        PBLinks.Image = My.Resources.G65_JagdTiger_SdKfz_185_Links
        PBRechts.Image = My.Resources.G65_JagdTiger_SdKfz_185_Rechts
    End Sub
    Private Sub cbSkorpionG_MouseHover(sender As Object, e As EventArgs) Handles cbSkorpionG.MouseHover
        PBFront.Image = My.Resources.G114_Rheinmetall_Skorpian_Front
        PBHeck.Image = My.Resources.G114_Rheinmetall_Skorpian_Heck
        PBLinks.Image = My.Resources.G114_Rheinmetall_Skorpian_Links
        PBRechts.Image = My.Resources.G114_Rheinmetall_Skorpian_Rechts
    End Sub
    ''' <summary>
    ''' The images shown here come from the G137 resources, while InstallGermanTanks writes the G136
    ''' zip for this box.
    ''' </summary>
    Private Sub cbTiger131_MouseHover(sender As Object, e As EventArgs) Handles cbTiger131.MouseHover
        PBFront.Image = My.Resources.G137_PzVI_Tiger_217_Front
        PBHeck.Image = My.Resources.G137_PzVI_Tiger_217_Heck
        PBLinks.Image = My.Resources.G137_PzVI_Tiger_217_Links
        PBRechts.Image = My.Resources.G137_PzVI_Tiger_217_Rechts
    End Sub

    '############################################################################################################British Skins------------------------------------------------------------------------------------------
    Private Sub cbFV4005_MouseHover(sender As Object, e As EventArgs) Handles cbFV4005.MouseHover
        PBFront.Image = My.Resources.GB83_FV4005_Front
        PBHeck.Image = My.Resources.GB83_FV4005_Heck
        PBLinks.Image = My.Resources.GB83_FV4005_Links
        PBRechts.Image = My.Resources.GB83_FV4005_Rechts
    End Sub

    '############################################################################################################French Skins------------------------------------------------------------------------------------------
    Private Sub cbAMX1375_MouseHover(sender As Object, e As EventArgs) Handles cbAMX1375.MouseHover
        PBFront.Image = My.Resources.F16_AMX_13_75_Front
        PBHeck.Image = My.Resources.F16_AMX_13_75_Heck
        PBLinks.Image = My.Resources.F16_AMX_13_75_Links
        PBRechts.Image = My.Resources.F16_AMX_13_75_Rechts
    End Sub
    Private Sub cbELCEven90_MouseHover(sender As Object, e As EventArgs) Handles cbELCEven90.MouseHover
        PBFront.Image = My.Resources.F97_ELC_EVEN_90_Front
        PBHeck.Image = My.Resources.F97_ELC_EVEN_90_Heck
        PBLinks.Image = My.Resources.F97_ELC_EVEN_90_Links
        PBRechts.Image = My.Resources.F97_ELC_EVEN_90_Rechts
    End Sub
    Private Sub cbG1R_MouseHover(sender As Object, e As EventArgs) Handles cbG1R.MouseHover
        PBFront.Image = My.Resources.F11_Renault_G1R_Front
        PBHeck.Image = My.Resources.F11_Renault_G1R_Heck
        PBLinks.Image = My.Resources.F11_Renault_G1R_Links
        PBRechts.Image = My.Resources.F11_Renault_G1R_Rechts
    End Sub

    '############################################################################################################American Skins------------------------------------------------------------------------------------------
    Private Sub cbM56_MouseHover(sender As Object, e As EventArgs) Handles cbM56.MouseHover
        PBFront.Image = My.Resources.A101_m56_Front
        PBHeck.Image = My.Resources.A101_m56_Heck
        PBLinks.Image = My.Resources.A101_m56_Links
        PBRechts.Image = My.Resources.A101_m56_Rechts
    End Sub
    Private Sub cbT32_MouseHover(sender As Object, e As EventArgs) Handles cbT32.MouseHover
        PBFront.Image = My.Resources.A12_T32_Front
        PBHeck.Image = My.Resources.A12_T32_Heck
        PBLinks.Image = My.Resources.A12_T32_Links
        PBRechts.Image = My.Resources.A12_T32_Rechts
    End Sub
    Private Sub cbT34B_MouseHover(sender As Object, e As EventArgs) Handles cbT34B.MouseHover
        PBFront.Image = My.Resources.A13_T34_hvy_BF_Front
        PBHeck.Image = My.Resources.A13_T34_hvy_BF_Heck
        PBLinks.Image = My.Resources.A13_T34_hvy_BF_Links
        PBRechts.Image = My.Resources.A13_T34_hvy_BF_Rechts
    End Sub
    Private Sub cbM6A2E1_MouseHover(sender As Object, e As EventArgs) Handles cbM6A2E1.MouseHover
        PBFront.Image = My.Resources.A45_M6A2E1_Front
        PBHeck.Image = My.Resources.A45_M6A2E1_Heck
        PBLinks.Image = My.Resources.A45_M6A2E1_Links
        PBRechts.Image = My.Resources.A45_M6A2E1_Rechts
    End Sub

    '############################################################################################################Swedish Skins------------------------------------------------------------------------------------------
    Private Sub cbSTRVS1_MouseHover(sender As Object, e As EventArgs) Handles cbSTRVS1.MouseHover
        PBFront.Image = My.Resources.S22_Strv_S1_Front
        PBHeck.Image = My.Resources.S22_Strv_S1_Heck
        PBLinks.Image = My.Resources.S22_Strv_S1_Links
        PBRechts.Image = My.Resources.S22_Strv_S1_Rechts
    End Sub

    '############################################################################################################Italy Skins------------------------------------------------------------------------------------------
    Private Sub cbProgettoM35_MouseHover(sender As Object, e As EventArgs) Handles cbProgettoM35.MouseHover
        PBFront.Image = My.Resources.It13_Progetto_M35_mod_46_Front
        PBHeck.Image = My.Resources.It13_Progetto_M35_mod_46_Heck
        PBLinks.Image = My.Resources.It13_Progetto_M35_mod_46_Links
        PBRechts.Image = My.Resources.It13_Progetto_M35_mod_46_Rechts
    End Sub

    '############################################################################################################China Skins------------------------------------------------------------------------------------------
    Private Sub cb121B_MouseHover(sender As Object, e As EventArgs) Handles cb121B.MouseHover
        PBFront.Image = My.Resources.Ch19_121_Front
        PBHeck.Image = My.Resources.Ch19_121_Heck
        PBLinks.Image = My.Resources.Ch19_121_Links
        PBRechts.Image = My.Resources.Ch19_121_Rechts
    End Sub

    ''' <summary>
    ''' Installs each German tank whose box is checked, or every one when bAll is True. Because bAll
    ''' is an Object, each "bAll = True" test is settled at run time, and Or evaluates both sides
    ''' every time.
    ''' </summary>
    Public Sub InstallGermanTanks(ByRef bAll As Object)
        Dim strTempPath As String = txtPath.Text
        ' The nation folder sits directly under txtPath; every zip path and tank folder below is
        ' built from this string.
        strTempPath = strTempPath & "\german\"
        ' The folder must exist before the FileStream below can create a zip inside it.
        If Directory.Exists(strTempPath) = False Then
            Directory.CreateDirectory(strTempPath)
        End If
        'Überprüfen ob der Panzer installiert werden soll
        If cbLeopard1.Checked = True Or bAll = True Then
            Dim fsLeopard1 As IO.FileStream
            Dim bLeopard1() As Byte
            ' FileMode.Create overwrites a zip left over from an earlier run instead of failing on
            ' it.
            fsLeopard1 = New IO.FileStream(strTempPath & "G89_Leopard1.zip", IO.FileMode.Create)
            ' The resource is the whole zip archive as a byte array, written out in one call.
            bLeopard1 = My.Resources.G89_Leopard1
            fsLeopard1.Write(bLeopard1, 0, bLeopard1.Length)
            ' Close flushes the bytes and releases the write handle before ZipFile and DeleteFile
            ' open the same file.
            fsLeopard1.Close()
            ' An existing tank folder is never merged or overwritten; it blocks this one tank
            ' only.
            If Directory.Exists(strTempPath & "\G89_Leopard1") = False Then
                ' The folder is created empty just before extraction, so no extracted entry can
                ' collide with an existing file.
                Directory.CreateDirectory(strTempPath & "\G89_Leopard1")
                ZipFile.ExtractToDirectory(strTempPath & "G89_Leopard1.zip", strTempPath & "\G89_Leopard1\")
                ' Deleting the zip after extraction leaves only the unpacked files in the nation
                ' folder.
                My.Computer.FileSystem.DeleteFile(strTempPath & "G89_Leopard1.zip")
            Else
                ' On this branch the zip written above is deleted unused. No exception is raised,
                ' and the remaining tanks still run.
                MsgBox("There is allready a folder with files for the Leopard 1, please delete it first.")
                My.Computer.FileSystem.DeleteFile(strTempPath & "G89_Leopard1.zip")
            End If

        End If
        ' Same write, extract and delete steps as the Leopard 1 block, with the VK30.02M resource
        ' and folder.
        If cbVK3002M.Checked = True Or bAll = True Then
            Dim fsVK3002M As IO.FileStream
            Dim bVK3002M() As Byte
            fsVK3002M = New IO.FileStream(strTempPath & "G96_VK3002M.zip", IO.FileMode.Create)
            bVK3002M = My.Resources.G96_VK3002M
            fsVK3002M.Write(bVK3002M, 0, bVK3002M.Length)
            fsVK3002M.Close()
            If Directory.Exists(strTempPath & "\G96_VK3002M") = False Then
                Directory.CreateDirectory(strTempPath & "\G96_VK3002M")
                ZipFile.ExtractToDirectory(strTempPath & "G96_VK3002M.zip", strTempPath & "\G96_VK3002M\")
                My.Computer.FileSystem.DeleteFile(strTempPath & "G96_VK3002M.zip")
            Else
                MsgBox("There is allready a folder with files for the VK30.02M, please delete it first.")
                My.Computer.FileSystem.DeleteFile(strTempPath & "G96_VK3002M.zip")
            End If
        End If

        ' Each block is independent, so one tank that is skipped because its folder exists does
        ' not stop the ones after it.
        If cbVK1602.Checked = True Or bAll = True Then
            Dim fsVK1602 As IO.FileStream
            Dim bVK1602() As Byte
            fsVK1602 = New IO.FileStream(strTempPath & "G26_VK1602.zip", IO.FileMode.Create)
            bVK1602 = My.Resources.G26_VK1602
            fsVK1602.Write(bVK1602, 0, bVK1602.Length)
            fsVK1602.Close()
            If Directory.Exists(strTempPath & "\G26_VK1602") = False Then
                Directory.CreateDirectory(strTempPath & "\G26_VK1602")
                ZipFile.ExtractToDirectory(strTempPath & "G26_VK1602.zip", strTempPath & "\G26_VK1602\")
                My.Computer.FileSystem.DeleteFile(strTempPath & "G26_VK1602.zip")
            Else
                MsgBox("There is allready a folder for the VK16.02, please delete it first.")
                My.Computer.FileSystem.DeleteFile(strTempPath & "G26_VK1602.zip")
            End If
        End If
        If cbVK2801.Checked = True Or bAll = True Then
            Dim fsVK2801 As IO.FileStream
            Dim bVK2801() As Byte
            fsVK2801 = New IO.FileStream(strTempPath & "G66_VK2801.zip", IO.FileMode.Create)
            bVK2801 = My.Resources.G66_VK2801
            fsVK2801.Write(bVK2801, 0, bVK2801.Length)
            fsVK2801.Close()
            If Directory.Exists(strTempPath & "\G66_VK2801") = False Then
                Directory.CreateDirectory(strTempPath & "\G66_VK2801")
                ZipFile.ExtractToDirectory(strTempPath & "G66_VK2801.zip", strTempPath & "\G66_VK2801\")
                My.Computer.FileSystem.DeleteFile(strTempPath & "G66_VK2801.zip")
            Else
                MsgBox("There is allready a folder for the VK28.01, please delete it first.")
                My.Computer.FileSystem.DeleteFile(strTempPath & "G66_VK2801.zip")
            End If
        End If

        ' The check box is cb88Tiger, while the resource, zip and folder all use the
        ' G65_JagdTiger_SdKfz_185 name.
        If cb88Tiger.Checked = True Or bAll = True Then
            Dim fs88Tiger As IO.FileStream
            Dim b88Tiger() As Byte
            fs88Tiger = New IO.FileStream(strTempPath & "G65_JagdTiger_SdKfz_185.zip", IO.FileMode.Create)
            b88Tiger = My.Resources.G65_JagdTiger_SdKfz_185
            fs88Tiger.Write(b88Tiger, 0, b88Tiger.Length)
            fs88Tiger.Close()
            If Directory.Exists(strTempPath & "\G65_JagdTiger_SdKfz_185") = False Then
                Directory.CreateDirectory(strTempPath & "\G65_JagdTiger_SdKfz_185")
                ZipFile.ExtractToDirectory(strTempPath & "G65_JagdTiger_SdKfz_185.zip", strTempPath & "\G65_JagdTiger_SdKfz_185\")
                My.Computer.FileSystem.DeleteFile(strTempPath & "G65_JagdTiger_SdKfz_185.zip")
            Else
                MsgBox("There is allready a folder for the 8.8 Jagdtiger, please delete it first.")
                My.Computer.FileSystem.DeleteFile(strTempPath & "G65_JagdTiger_SdKfz_185.zip")
            End If
        End If
        ' The resource, zip and folder use the Skorpian spelling throughout, so an existing-folder
        ' check must use that exact name.
        If cbSkorpionG.Checked = True Or bAll = True Then
            Dim fsSkorpionG As IO.FileStream
            Dim bSkorpionG() As Byte
            fsSkorpionG = New IO.FileStream(strTempPath & "G114_Rheinmetall_Skorpian.zip", IO.FileMode.Create)
            bSkorpionG = My.Resources.G114_Rheinmetall_Skorpian
            fsSkorpionG.Write(bSkorpionG, 0, bSkorpionG.Length)
            fsSkorpionG.Close()
            If Directory.Exists(strTempPath & "\G114_Rheinmetall_Skorpian") = False Then
                Directory.CreateDirectory(strTempPath & "\G114_Rheinmetall_Skorpian")
                ZipFile.ExtractToDirectory(strTempPath & "G114_Rheinmetall_Skorpian.zip", strTempPath & "\G114_Rheinmetall_Skorpian\")
                My.Computer.FileSystem.DeleteFile(strTempPath & "G114_Rheinmetall_Skorpian.zip")
            Else
                MsgBox("There is allready a folder for the Rheinmetall Skorpion G, please delete it first.")
                My.Computer.FileSystem.DeleteFile(strTempPath & "G114_Rheinmetall_Skorpian.zip")
            End If
        End If

        ' The zip and folder names come from the G136_Tiger_131 resource, not from the G137 images
        ' shown on hover.
        If cbTiger131.Checked = True Or bAll = True Then
            Dim fsTiger131 As IO.FileStream
            Dim bTiger131() As Byte
            fsTiger131 = New IO.FileStream(strTempPath & "G136_Tiger_131.zip", IO.FileMode.Create)
            bTiger131 = My.Resources.G136_Tiger_131
            fsTiger131.Write(bTiger131, 0, bTiger131.Length)
            fsTiger131.Close()
            If Directory.Exists(strTempPath & "\G136_Tiger_131") = False Then
                Directory.CreateDirectory(strTempPath & "\G136_Tiger_131")
                ZipFile.ExtractToDirectory(strTempPath & "G136_Tiger_131.zip", strTempPath & "\G136_Tiger_131\")
                My.Computer.FileSystem.DeleteFile(strTempPath & "G136_Tiger_131.zip")
            Else
                MsgBox("There is allready a folder for the Tiger 131, please delete it first.")
                My.Computer.FileSystem.DeleteFile(strTempPath & "G136_Tiger_131.zip")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as InstallGermanTanks for the british folder, with a single tank block
    ''' controlled by cbFV4005 or bAll.
    ''' </summary>
    Public Sub InstallBritishTanks(ByRef bAll As Object)
        Dim strTempPath As String = txtPath.Text
        strTempPath = strTempPath & "\british\"
        ' Created even when nothing is installed, so after either install button txtPath\british\
        ' exists.
        If Directory.Exists(strTempPath) = False Then
            Directory.CreateDirectory(strTempPath)
        End If
        If cbFV4005.Checked = True Or bAll = True Then
            Dim fsFV4005 As IO.FileStream
            Dim bFV4005() As Byte
            ' The zip is written under the nation folder, and the same path is used for extraction
            ' and deletion below.
            fsFV4005 = New IO.FileStream(strTempPath & "GB83_FV4005.zip", IO.FileMode.Create)
            bFV4005 = My.Resources.GB83_FV4005
            fsFV4005.Write(bFV4005, 0, bFV4005.Length)
            fsFV4005.Close()
            ' As in the German blocks, an existing GB83_FV4005 folder leads to a message and the
            ' deletion of the unused zip.
            If Directory.Exists(strTempPath & "\GB83_FV4005") = False Then
                Directory.CreateDirectory(strTempPath & "\GB83_FV4005")
                ZipFile.ExtractToDirectory(strTempPath & "GB83_FV4005.zip", strTempPath & "\GB83_FV4005\")
                My.Computer.FileSystem.DeleteFile(strTempPath & "GB83_FV4005.zip")
            Else
                MsgBox("There is allready a folder with files for the FV4005 Stage II, please delete it first.")
                My.Computer.FileSystem.DeleteFile(strTempPath & "GB83_FV4005.zip")
            End If

        End If
    End Sub
End Class
