Imports System.IO
Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Checks Form1's startup, saving and loading the points, and cancelled dialogs, each test on its
''' own STA thread with Driver's timer answering the file dialogs. Parallel test runs are turned off
''' for the assembly, because the tests share process state such as the current directory.
''' </summary>
Public Class MainWindowTests

    <Fact>
    Public Sub StartOpensTheMainWindowWithItsPointsAndTexts()
        OnNewThread(
            Sub(forms)
                ' OnCreateMainForm is non-public, so reflection builds the main form as startup
                ' would, without starting the message loop.
                Dim start = GetType(My.MyApplication).GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance)
                start.Invoke(My.MyProject.Application, Nothing)
                Dim main = CType(My.MyProject.Application.ApplicationContext.MainForm, Form1)
                main.Show()
                Assert.Same(forms.Form1, main)
                Assert.Equal("100", main.TextBox1.Text)
                Assert.StartsWith("Benvenuto in GarvaTec!", main.Label1.Text)
                Assert.Contains("Salva Sessione", main.Label3.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub SaveWritesThePointsAndLoadPutsAFileBack()
        ' A unique temp name keeps runs apart, and the file is deleted only after the thread has
        ' joined.
        Dim file = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".synetro")
        OnNewThread(
            Sub(forms)
                forms.Form1.Show()
                Answering(ChooseFile(file), AddressOf forms.Form1.Button5.PerformClick)
                Assert.Equal("100", IO.File.ReadAllText(file))
                IO.File.WriteAllText(file, "4242")
                Answering(ChooseFile(file), AddressOf forms.Form1.Button7.PerformClick)
                Assert.Equal("4242", forms.Form1.TextBox1.Text)
            End Sub)
        IO.File.Delete(file)
    End Sub

    <Fact>
    Public Sub CancelledDialogsSaveNoFileAndKeepThePoints()
        ' A new empty folder as current directory lets the final check show that neither cancelled
        ' dialog wrote anything there.
        Dim folder = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString())).FullName
        Environment.CurrentDirectory = folder
        OnNewThread(
            Sub(forms)
                forms.Form1.Show()
                Answering(ChooseFile(Nothing), AddressOf forms.Form1.Button5.PerformClick)
                Answering(ChooseFile(Nothing), AddressOf forms.Form1.Button7.PerformClick)
                Assert.Equal("100", forms.Form1.TextBox1.Text)
            End Sub)
        Assert.Empty(Directory.GetFileSystemEntries(folder))
    End Sub
End Class
