Imports ConcreteBlock

''' <summary>The program's windows as the program joins them: MainForm's default instance.</summary>
Friend Module App

    ''' <summary>Closes the main window left by an earlier test (its auto-save may write the settings).</summary>
    Public Sub CloseMain()
        Ui.Run(Sub()
                   Dim forms = Global.ConcreteBlock.My.MyProject.Forms
                   If forms.MainForm IsNot Nothing Then forms.MainForm.Close()
                   forms.MainForm = Nothing
               End Sub)
    End Sub

    ''' <summary>Opens the main window anew (the default instance), as the program's start does.</summary>
    Public Function OpenMain() As MainForm
        Dim main As MainForm = Nothing
        CloseMain()
        Ui.Run(Sub()
                   main = Global.ConcreteBlock.My.MyProject.Forms.MainForm
                   main.Show()
                   main.Activate()
               End Sub)
        Return main
    End Function

    ''' <summary>A text box of the main window by name.</summary>
    Public Function Box(ByVal main As Form, ByVal name As String) As TextBox
        Return Ui.Find(Of TextBox)(main, name)
    End Function

    ''' <summary>Types text into a field and leaves it, as a user does (focus in, then on to the next field).</summary>
    Public Sub Enter(ByVal main As Form, ByVal name As String, ByVal text As String, ParamArray answers() As Action(Of Form))
        Ui.Run(Sub()
                   Dim b As TextBox = Box(main, name)
                   b.Focus()
                   b.Text = text
                   main.SelectNextControl(b, True, True, True, True)
               End Sub, answers)
    End Sub

    ''' <summary>The program's settings (My.Settings).</summary>
    Public ReadOnly Property Settings As Global.ConcreteBlock.My.MySettings
        Get
            Return Global.ConcreteBlock.My.MySettings.Default
        End Get
    End Property

    ''' <summary>Puts the settings at their defaults (kgf, 参考値連動 on, no auto-save), kN if asked.</summary>
    Public Sub DefaultSettings(Optional ByVal kN As Boolean = False)
        CloseMain()
        Settings.tsmTaniTrans = kN
        Settings.SankouchiRendou = True
        Settings.AutoSave = False
    End Sub

    ''' <summary>Inputs of a case whose both verdicts are OK, in kgf (h2 = h1 - t).</summary>
    Public ReadOnly GoodKgf As New Dictionary(Of String, String) From {
        {"txtTsuchinenM", "1.000"}, {"txtTsuchinenG", "1.000"}, {"txtTsuMkaku", "30"}, {"txtTsuWeight", "1.600"},
        {"txtConTaniWeight", "2.300"}, {"txtB1Sunpou", "1.00"}, {"txtB2Sunpou", "1.00"}, {"txtTSunpou", "0.30"},
        {"txtH1Sunpou", "1.00"}, {"txtH2Sunpou", "0.70"}, {"txtSenAddWeight", "1000"}, {"txtSenKaku", "45"},
        {"txtAnzen1", "2.0"}, {"txtAnzen2", "2.0"}}

    ''' <summary>The same inputs with some replaced.</summary>
    Public Function With_(ByVal inputs As Dictionary(Of String, String), ByVal ParamArray changes() As String) As Dictionary(Of String, String)
        Dim d As New Dictionary(Of String, String)(inputs)
        For i As Integer = 0 To changes.Length - 1 Step 2
            d(changes(i)) = changes(i + 1)
        Next
        Return d
    End Function

    ''' <summary>Fills the input fields, then clicks 計算; answers handle what opens.</summary>
    Public Sub Calculate(ByVal main As MainForm, ByVal inputs As Dictionary(Of String, String), ByVal ParamArray answers() As Action(Of Form))
        Ui.Run(Sub()
                   For Each kv In inputs
                       Box(main, kv.Key).Text = kv.Value
                   Next
                   main.btnKeisan.PerformClick()
               End Sub, answers)
    End Sub

End Module
