Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Reaches the program's forms as the program joins them: the default instances of My.Forms, the
''' handlers of keys and clicks, and the Tick handlers of the timers the program waits on.
''' </summary>
Friend Module Hilfen

    Friend ReadOnly Property Formulare() As WindowsApplication2.My.MyProject.MyForms
        Get
            Return WindowsApplication2.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>
    ''' Closes every form the last test left open and resets the shared values, so that each test
    ''' starts like a freshly started program.
    ''' </summary>
    Friend Sub Neustart()
        With Formulare
            .ErgebnisNaechster = Nothing
            .frm_Ende = Nothing
            .frm_Haftung = Nothing
            .frm_Hinweis2 = Nothing
            .frm_info = Nothing
            .frm_Itemwahl = Nothing
            .frm_Main = Nothing
            .frm_quiz = Nothing
            .frm_Start = Nothing
            .frm_Trinkauswahl = Nothing
            .intro = Nothing
        End With
        MainFunktionen.AktuellerAbstand = 10
        MainFunktionen.I1 = 0
        MainFunktionen.I2 = 0
        MainFunktionen.I3 = 0
        MainFunktionen.I4 = 0
        MainFunktionen.Wuerfelsound = 1
        WuerfelFunktionen.Eingabe = 0
    End Sub

    ''' <summary>
    ''' A fresh program whose start screen has faded in: Timer2 once, then Timer1 until it stops.
    ''' </summary>
    Friend Function Startbild() As frm_Start
        Neustart()
        Dim Start As frm_Start = Formulare.frm_Start
        Start.Show()
        Tick(Start.Timer2)
        For i As Integer = 1 To 200
            If Not Start.Timer1.Enabled Then Exit For
            Tick(Start.Timer1)
        Next
        Return Start
    End Function

    ''' <summary>
    ''' Plays the start screen as players do: count, names and the first start item each, Start, a key
    ''' on the notice. The board is then open behind its "... beginnt!" notice.
    ''' </summary>
    Friend Sub Spielstart(ByVal Anzahl As Integer)
        Dim Start As frm_Start = Startbild()
        Start.SpielerAnzahlAuswahl.SelectedIndex = Anzahl - 2
        Dim Namen() As TextBox = {Start.Spielername1, Start.Spielername2, Start.Spielername3, Start.Spielername4}
        Dim Items() As ComboBox = {Start.Itemwahl1, Start.Itemwahl2, Start.Itemwahl3, Start.Itemwahl4}
        For i As Integer = 0 To Anzahl - 1
            Namen(i).Text = "Spieler" & (i + 1)
            Items(i).SelectedIndex = i
        Next
        Tick(Start.Kontrolle)
        Klick(Start.Start)
        Taste(Formulare.frm_Haftung, Keys.Space)
    End Sub

    ''' <summary>
    ''' The board after Spielstart, with the first notice closed by Enter: the dice are ready for the
    ''' first guess.
    ''' </summary>
    Friend Function Brett(ByVal Anzahl As Integer) As frm_Main
        Spielstart(Anzahl)
        Taste(Formulare.frm_Hinweis2, Keys.Enter)
        Return Formulare.frm_Main
    End Function

    ''' <summary>
    ''' A guess on the board whose die lands on Augen: the key, one frame of the roll, then what the
    ''' last frame does with the number it rolled.
    ''' </summary>
    Friend Sub Wurf(ByVal Brett As frm_Main, ByVal Tipp As Keys, ByVal Augen As Integer)
        Taste(Brett, Tipp)
        Tick(Brett.Wuerfelanimation)
        Brett.Wuerfelanimation.Enabled = False
        Brett.WurfZahl = Augen
        GewonnenVerloren()
    End Sub

    Friend Sub Taste(ByVal Ziel As Control, ByVal Key As Keys)
        Aufrufen(Ziel, "OnKeyDown", New KeyEventArgs(Key))
    End Sub

    Friend Sub Vorschau(ByVal Ziel As Control, ByVal Key As Keys)
        Aufrufen(Ziel, "OnPreviewKeyDown", New PreviewKeyDownEventArgs(Key))
    End Sub

    Friend Sub Klick(ByVal Ziel As Control)
        Aufrufen(Ziel, "OnClick", EventArgs.Empty)
    End Sub

    Friend Sub Tick(ByVal Uhr As Timer)
        Aufrufen(Uhr, "OnTick", EventArgs.Empty)
    End Sub

    Private Sub Aufrufen(ByVal Ziel As Object, ByVal Name As String, ByVal e As EventArgs)
        Dim Methode As MethodInfo = Ziel.GetType().GetMethod(Name, BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, {e.GetType()}, Nothing)
        Try
            Methode.Invoke(Ziel, {e})
        Catch ex As TargetInvocationException
            Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(ex.InnerException).Throw()
        End Try
    End Sub

End Module
