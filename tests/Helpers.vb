<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>What the tests share: their own lotto.dat, settings reset to the defaults, the
''' program's forms as it opens them, and answers to its message boxes.</summary>
Public MustInherit Class BlottoTest
    Implements IDisposable

    ''' <summary>Four past draws, in drawing order.</summary>
    Protected Shared ReadOnly FourDraws As String() = {"6,1,3,2,5,4", "7,2,4,3,5,6", "45,10,20,30,40,44", "2,12,22,32,42,43"}

    Protected Answered As Integer

    ''' <summary>Starts as a first run: no settings saved, so every setting holds its default.</summary>
    Protected Sub New()
        Dim saved = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), Application.ProductName)
        If IO.Directory.Exists(saved) Then IO.Directory.Delete(saved, True)
        Settings.Reload()
    End Sub

    Friend Shared ReadOnly Property Settings As ns_Blotto.My.MySettings
        Get
            Return ns_Blotto.My.MySettings.Default
        End Get
    End Property

    Friend Shared ReadOnly Property Forms As ns_Blotto.My.MyProject.MyForms
        Get
            Return ns_Blotto.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>Writes the draws as lotto.dat beside the test exe, where the program reads it.</summary>
    Protected Shared Sub WriteDraws(ByVal ParamArray draws() As String)
        IO.File.WriteAllLines(IO.Path.Combine(IO.Path.GetDirectoryName(Application.ExecutablePath), "lotto.dat"), draws)
    End Sub

    ''' <summary>Opens the main window on these draws, as the program starts.</summary>
    Protected Shared Function StartMain(ByVal ParamArray draws() As String) As FrmMain
        WriteDraws(draws)
        Forms.FrmMain.Show()
        Return Forms.FrmMain
    End Function

    ''' <summary>Clicks the button of the next message box that says this answer, and counts it.</summary>
    Protected Sub Answer(ByVal result As DialogResult)
        Dim timer As New Timer With {.Interval = 20}
        AddHandler timer.Tick, Sub()
                                   For Each button In Application.OpenForms.Cast(Of Form).Where(Function(f) f.GetType.Name = "MessageBoxForm").SelectMany(Function(f) f.Controls.OfType(Of Button)).Where(Function(b) b.Text = result.ToString).ToArray
                                       timer.Stop()
                                       Answered = Answered + 1
                                       button.PerformClick()
                                   Next
                               End Sub
        timer.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Forms.FrmDraw = Nothing
        Forms.FrmStats = Nothing
        Forms.frmAbout = Nothing
        Forms.FrmMain = Nothing
    End Sub
End Class
