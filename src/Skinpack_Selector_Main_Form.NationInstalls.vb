' Installs skin packs that ship as embedded zip resources into one folder per nation, under the
' directory typed in txtPath. Each Install…Tanks method first makes sure its nation folder exists.
' Then, for every pack whose checkbox is ticked, or for every pack when bAll is True, it writes
' the resource bytes to a zip, extracts the zip into a folder named after the pack and deletes the
' zip. If the pack folder already exists, nothing is extracted: the user gets a message and only
' the temporary zip is removed. The methods share only txtPath and the checkboxes, and each works
' in its own nation folder, so they can run in any order.
Imports System.IO
Imports System.IO.Compression

Partial Public Class Skinpack_Selector_Main_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These four checkboxes pick the American packs that InstallAmericanTanks reads. WithEvents
    ''' lets handlers declared with Handles bind to their events.
    ''' </summary>
    Friend WithEvents cbM56 As CheckBox
    Friend WithEvents cbT32 As CheckBox
    Friend WithEvents cbT34B As CheckBox
    Friend WithEvents cbM6A2E1 As CheckBox

    ''' <summary>
    ''' bAll has no type, so it arrives as Object and "bAll = True" is a late-bound comparison. Any
    ''' value that converts to True installs every French pack, whatever the checkboxes say.
    ''' </summary>
    Public Sub InstallFrenchTanks(ByRef bAll)
        Dim path As String = txtPath.Text
        ' With txtPath set to "C:\Game\res_mods", the nation folder is "C:\Game\res_mods\french\".
        ' Because of the trailing backslash, file names can be appended directly, giving
        ' "...\french\F16_AMX_13_75.zip".
        path &= "\french\"

        ' The nation folder must exist before the FileStream below is opened, because creating a
        ' file in a missing directory throws.
        If Not Directory.Exists(path) Then
            Directory.CreateDirectory(path)
        End If
        ' Or does not short-circuit, so the checkbox is read even when bAll is True. Either
        ' condition alone selects the pack.
        If cbAMX1375.Checked Or bAll = True Then
            ' FileMode.Create replaces any zip of the same name already in the nation folder
            ' instead of failing.
            Dim writerAMX1375ZIP = New FileStream(path & "F16_AMX_13_75.zip", FileMode.Create)

            writerAMX1375ZIP.Write(My.Resources.F16_AMX_13_75, 0, My.Resources.F16_AMX_13_75.Length)
            writerAMX1375ZIP.Close()
            ' The zip is always written before this check, so both branches must delete it. Only
            ' whether the pack folder is absent decides if anything is extracted.
            If Not Directory.Exists(path & "\F16_AMX_13_75") Then
                Directory.CreateDirectory(path & "\F16_AMX_13_75")
                ' The pack folder was just created and is empty, so extraction cannot collide with
                ' existing files. If extraction throws, the deletion below is skipped and the
                ' exception leaves the method, so the packs after this one are not installed.
                ZipFile.ExtractToDirectory(path & "F16_AMX_13_75.zip", path & "\F16_AMX_13_75\")
                My.Computer.FileSystem.DeleteFile(path & "F16_AMX_13_75.zip")
            Else
                ' Files already in the pack folder are left untouched. The user must remove that
                ' folder and install again for this pack to be extracted.
                MsgBox("There is allready a folder with files for the Amx 13 75, please delete it first.")
                My.Computer.FileSystem.DeleteFile(path & "F16_AMX_13_75.zip")
            End If
        End If

        ' Same write, check, extract and delete sequence as the block above, using the ELC EVEN 90
        ' resource and folder name.
        If cbELCEven90.Checked Or bAll = True Then
            Dim writerELCEVEN90ZIP = New FileStream(path & "F97_ELC_EVEN_90.zip", FileMode.Create)

            writerELCEVEN90ZIP.Write(My.Resources.F97_ELC_EVEN_90, 0, My.Resources.F97_ELC_EVEN_90.Length)
            writerELCEVEN90ZIP.Close()
            If Not Directory.Exists(path & "\F97_ELC_EVEN_90") Then
                Directory.CreateDirectory(path & "\F97_ELC_EVEN_90")
                ZipFile.ExtractToDirectory(path & "F97_ELC_EVEN_90.zip", path & "\F97_ELC_EVEN_90\")
                My.Computer.FileSystem.DeleteFile(path & "F97_ELC_EVEN_90.zip")
            Else
                MsgBox("There is allready a folder with files for the ELC EVEN 90, please delete it first.")
                My.Computer.FileSystem.DeleteFile(path & "F97_ELC_EVEN_90.zip")
            End If
        End If

        ' Same sequence for the G1R. Its zip and folder are named F11_Renault_G1R after the
        ' resource.
        If cbG1R.Checked Or bAll = True Then
            Dim writerG1RZIP = New FileStream(path & "F11_Renault_G1R.zip", FileMode.Create)

            writerG1RZIP.Write(My.Resources.F11_Renault_G1R, 0, My.Resources.F11_Renault_G1R.Length)
            writerG1RZIP.Close()

            If Not Directory.Exists(path & "\F11_Renault_G1R") Then
                Directory.CreateDirectory(path & "\F11_Renault_G1R")

                ZipFile.ExtractToDirectory(path & "F11_Renault_G1R.zip", path & "\F11_Renault_G1R\")

                My.Computer.FileSystem.DeleteFile(path & "F11_Renault_G1R.zip")
            Else
                MsgBox("There is allready a folder with files for the G1R, please delete it first.")
                My.Computer.FileSystem.DeleteFile(path & "F11_Renault_G1R.zip")
            End If
        End If

    End Sub

    ''' <summary>
    ''' American packs go under "\american\". The four blocks below are independent, so a message
    ''' about one existing folder does not stop the remaining packs.
    ''' </summary>
    Public Sub InstallAmericanTanks(ByRef bAll)
        Dim path As String = txtPath.Text
        path &= "\american\"

        If Not Directory.Exists(path) Then
            Directory.CreateDirectory(path)
        End If
        If cbM56.Checked Or bAll = True Then
            Dim writerM56ZIP = New FileStream(path & "A101_m56.zip", FileMode.Create)

            writerM56ZIP.Write(My.Resources.A101_m56, 0, My.Resources.A101_m56.Length)
            writerM56ZIP.Close()
            If Not Directory.Exists(path & "\A101_m56") Then
                Directory.CreateDirectory(path & "\A101_m56")
                ZipFile.ExtractToDirectory(path & "A101_m56.zip", path & "\A101_m56\")
                My.Computer.FileSystem.DeleteFile(path & "A101_m56.zip")
            Else
                MsgBox("There is allready a folder with files for the M56 Scorpion, please delete it first.")
                My.Computer.FileSystem.DeleteFile(path & "A101_m56.zip")
            End If
        End If

        ' The resource, zip and folder names all match A45_M6A2E1, so an earlier install is
        ' detected by that folder alone.
        If cbM6A2E1.Checked Or bAll = True Then
            Dim writerM6A2E1ZIP = New FileStream(path & "A45_M6A2E1.zip", FileMode.Create)
            writerM6A2E1ZIP.Write(My.Resources.A45_M6A2E1, 0, My.Resources.A45_M6A2E1.Length)
            writerM6A2E1ZIP.Close()
            If Not Directory.Exists(path & "\A45_M6A2E1") Then
                Directory.CreateDirectory(path & "\A45_M6A2E1")
                ZipFile.ExtractToDirectory(path & "A45_M6A2E1.zip", path & "\A45_M6A2E1\")
                My.Computer.FileSystem.DeleteFile(path & "A45_M6A2E1.zip")
            Else
                MsgBox("There is allready a folder with files for the M6A2E1, please delete it first.")
                My.Computer.FileSystem.DeleteFile(path & "A45_M6A2E1.zip")
            End If
        End If

        If cbT32.Checked Or bAll = True Then
            Dim writerT32ZIP = New FileStream(path & "A12_T32.zip", FileMode.Create)
            writerT32ZIP.Write(My.Resources.A12_T32, 0, My.Resources.A12_T32.Length)
            writerT32ZIP.Close()
            If Not Directory.Exists(path & "\A12_T32") Then
                Directory.CreateDirectory(path & "\A12_T32")
                ZipFile.ExtractToDirectory(path & "A12_T32.zip", path & "\A12_T32\")
                My.Computer.FileSystem.DeleteFile(path & "A12_T32.zip")
            Else
                MsgBox("There is allready a folder with files for the T32, please delete it first.")
                My.Computer.FileSystem.DeleteFile(path & "A12_T32.zip")
            End If
        End If

        ' The checkbox and the message say T34B, while the resource, zip and folder all use
        ' A13_T34_hvy_BF. That folder name is the one that blocks a reinstall.
        If cbT34B.Checked Or bAll = True Then
            Dim writerT34ZIP = New FileStream(path & "A13_T34_hvy_BF.zip", FileMode.Create)
            writerT34ZIP.Write(My.Resources.A13_T34_hvy_BF, 0, My.Resources.A13_T34_hvy_BF.Length)
            writerT34ZIP.Close()
            If Not Directory.Exists(path & "\A13_T34_hvy_BF") Then
                Directory.CreateDirectory(path & "\A13_T34_hvy_BF")
                ZipFile.ExtractToDirectory(path & "A13_T34_hvy_BF.zip", path & "\A13_T34_hvy_BF\")
                My.Computer.FileSystem.DeleteFile(path & "A13_T34_hvy_BF.zip")
            Else
                MsgBox("There is allready a folder with files for the T34B, please delete it first.")
                My.Computer.FileSystem.DeleteFile(path & "A13_T34_hvy_BF.zip")
            End If
        End If

    End Sub

    ''' <summary>
    ''' Only one Swedish pack is handled, so a True bAll and a ticked cbSTRVS1 have the same effect.
    ''' </summary>
    Public Sub InstallSwedishTanks(ByRef bAll)
        Dim path As String = txtPath.Text
        path &= "\sweden\"

        If Not Directory.Exists(path) Then
            Directory.CreateDirectory(path)
        End If
        ' Extracts into "\sweden\S22_Strv_S1" unless that folder already exists.
        If cbSTRVS1.Checked Or bAll = True Then
            Dim writerS22StrvS1ZIP = New FileStream(path & "S22_Strv_S1.zip", FileMode.Create)
            writerS22StrvS1ZIP.Write(My.Resources.S22_Strv_S1, 0, My.Resources.S22_Strv_S1.Length)
            writerS22StrvS1ZIP.Close()
            If Not Directory.Exists(path & "\S22_Strv_S1") Then
                Directory.CreateDirectory(path & "\S22_Strv_S1")
                ZipFile.ExtractToDirectory(path & "S22_Strv_S1.zip", path & "\S22_Strv_S1\")
                My.Computer.FileSystem.DeleteFile(path & "S22_Strv_S1.zip")
            Else
                MsgBox("There is allready a folder with files for the Strv S1, please delete it first.")
                My.Computer.FileSystem.DeleteFile(path & "S22_Strv_S1.zip")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Installs the Progetto M35 pack under "\italy\" when it is ticked or bAll is True.
    ''' </summary>
    Public Sub InstallItalyTanks(ByRef bAll)
        Dim path As String = txtPath.Text
        path &= "\italy\"

        If Not Directory.Exists(path) Then
            Directory.CreateDirectory(path)
        End If
        If cbProgettoM35.Checked Or bAll = True Then
            Dim writerProgettoM35ZIP = New FileStream(path & "It13_Progetto_M35_mod_46.zip", FileMode.Create)
            writerProgettoM35ZIP.Write(My.Resources.It13_Progetto_M35_mod_46, 0, My.Resources.It13_Progetto_M35_mod_46.Length)
            writerProgettoM35ZIP.Close()
            ' The check uses the full name It13_Progetto_M35_mod_46, which is the same name the
            ' files are extracted into.
            If Not Directory.Exists(path & "\It13_Progetto_M35_mod_46") Then
                Directory.CreateDirectory(path & "\It13_Progetto_M35_mod_46")
                ZipFile.ExtractToDirectory(path & "It13_Progetto_M35_mod_46.zip", path & "\It13_Progetto_M35_mod_46\")
                My.Computer.FileSystem.DeleteFile(path & "It13_Progetto_M35_mod_46.zip")
            Else
                MsgBox("There is allready a folder with files for the Progetto M35, please delete it first.")
                My.Computer.FileSystem.DeleteFile(path & "It13_Progetto_M35_mod_46.zip")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Chinese packs go under "\chinese\". As in the other methods, the nation folder is created
    ''' even when no pack is selected.
    ''' </summary>
    Public Sub InstallChineseTanks(ByRef bAll)
        Dim path As String = txtPath.Text
        path &= "\chinese\"

        If Not Directory.Exists(path) Then
            Directory.CreateDirectory(path)
        End If

        If cb121B.Checked Or bAll = True Then
            Dim writer121BZIP = New FileStream(path & "Ch19_121B.zip", FileMode.Create)
            writer121BZIP.Write(My.Resources.Ch19_121B, 0, My.Resources.Ch19_121B.Length)
            writer121BZIP.Close()
            ' The folder checked and created here is Ch19_121, not Ch19_121B like the resource and
            ' zip. An existing Ch19_121B folder therefore does not block extraction, and the files
            ' always land in Ch19_121.
            If Not Directory.Exists(path & "\Ch19_121") Then
                Directory.CreateDirectory(path & "\Ch19_121")
                ZipFile.ExtractToDirectory(path & "Ch19_121B.zip", path & "\Ch19_121\")
                My.Computer.FileSystem.DeleteFile(path & "Ch19_121B.zip")
            Else
                ' Shown when Ch19_121 exists. The freshly written Ch19_121B.zip is still deleted,
                ' so the nation folder holds no leftover zip.
                MsgBox("There is allready a folder with files for the 121, please delete it first.")
                My.Computer.FileSystem.DeleteFile(path & "Ch19_121B.zip")
            End If
        End If

    End Sub

End Class
