Imports System.Collections.Generic
Imports System.IO
Imports System.Reflection
Imports Xunit

Public Class MainFormTests
    Implements IDisposable

    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Private ReadOnly form As New Skinpack_Selector_Main_Form()
    Private ReadOnly dialogs As New List(Of String)

    Public Sub New()
        Directory.CreateDirectory(folder)
        form.txtPath.Text = folder
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
        Directory.Delete(folder, True)
    End Sub

    ''' <summary>The program's own start, with OnCreateMainForm reachable.</summary>
    Private Class Start
        Inherits Global.EvreBex.My.MyApplication

        Public Function CreateMainForm() As Form
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    ''' <summary>Raises an event through the control's own On... method, so that its Handles join runs.</summary>
    Private Shared Sub Raise(target As Control, method As String)
        target.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, {EventArgs.Empty})
    End Sub

    ''' <summary>Runs the action while a timer accepts each dialog that it opens, noting the dialog's type.</summary>
    Private Sub Answering(action As Action)
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   For Each open As Form In Application.OpenForms
                                       If open.Modal AndAlso open.AcceptButton IsNot Nothing Then
                                           dialogs.Add(open.GetType().Name)
                                           CType(open.AcceptButton, Button).PerformClick()
                                           Exit For
                                       End If
                                   Next
                               End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Dispose()
        End Try
    End Sub

    Private Function Files(pattern As String) As String()
        Return Directory.GetFiles(folder, pattern, SearchOption.AllDirectories)
    End Function

    <Fact>
    Public Sub StartOpensTheMainFormWithItsResources()
        Dim main As Skinpack_Selector_Main_Form = CType(New Start().CreateMainForm(), Skinpack_Selector_Main_Form)
        Try
            Answering(Sub() main.Show())
            Assert.True(main.Visible)
            Assert.NotNull(main.Icon)
            Assert.NotNull(main.PBFront.Image)
            Assert.NotNull(main.PBRechts.Image)
            Assert.NotNull(main.pbClan.Image)
            Assert.Equal({"TPGermany", "TPUSA", "TPChina", "TPFrance", "TPUK", "TPItaly", "TPSweden", "TabPage1", "TPUSSR"},
                         main.TPPoland.TabPages.Cast(Of TabPage)().Select(Function(page) page.Name))
        Finally
            main.Close()
        End Try
    End Sub
End Class
