''' <summary>
''' State shared by all forms: the set-up table, statistics, the current hit, question sources,
''' timers and option flags. Row W * 6 + 1 of strName is team W's name and rows W * 6 + 2 to
''' W * 6 + 6 its players.
''' </summary>
Module PC_Consts
    Public strName(99, 7) As String
    ' Rows 1 to Teams * 6, then a row for each name that joins during the session.
    Public strStat(99, 8) As String
    Public strSortName(43, 2) As String
    Public SwitchToRowIndex(50, 2) As Integer
    Public TeamPlayerList(10, 2) As Integer
    Public bolTeams(7) As Boolean
    ' Written at 1 to the number of modules; read up to InterfaceCount, which IDMods raises on
    ' every open for every module so far (36 for 8 modules).
    Public WhoseWho(36) As Integer
    Public dev(8) As Integer
    ' 1 time expired, 2 match over, 3 to 10 team 1 to 8 buzz-in.
    Public Sound(11) As String
    ' Column 1 the question, column 2 its answer.
    Public txtQuestions(45, 2) As String
    Public SBTextLine(2000) As String

    Public W, Playernumber, Teams, rfTeams, PlayersperTeam, StatRowMax, Score, HitCounter As Integer
    Public TeamWaiting, PlayerWaiting, OldRawData, TabNum, InterfaceCount, RFChannel As Integer
    Public nModel, TempModel, SimpUnit, DisplayData, Cmd1, ScoreBoardFlag As Integer
    Public Qnum, CurrentQuestNum, currentSlide, lastSlide, PPTQuestNum, Minutes, Seconds As Integer
    Public TU_1a, TU_2a, TU_3a, TU_1c, TU_2c, TU_3c, TU_1p, TU_2p, TU_3p As Integer
    Public B_1a, B_2a, B_3a, B_1c, B_2c, B_3c, B_1p, B_2p, B_3p As Integer
    Public i1, i2, i3, SpeechInterupt As Integer
    Public StartTime, StopTime, ET1, ET2, ET3, AT1, AT2, AT3 As Single
    Public QQQFile, pngDirectory, sbTxtFile, VRPath, PPTFile, strAnswer, strRepeat, strSolution As String
    Public strSoundFile, TextColor, BackGndColor, MatchTime, SecString As String
    Public PPTFlag, TxtFlag, SBFlag, VRFlag, QuestReadFlag, QuestShowFlag, CompSpotterFlag As Boolean
    Public doneThat, FlagIt, GotOneFlag, SecondResponderFlag, TimerContFlag, ClearSoundFlag As Boolean
    Public SndEffectsFlag, SndInqFlag, PromptsFlag, StatsFlag, EndFlag, NoSetUpFlag As Boolean
    Public PasswordFlag, DynamicAssignFlag, AspectRatioFlag As Boolean

    ' The computer voice, called as Voice.speak(text, flags): 2 purges and speaks, 3 speaks
    ' asynchronously after a purge.
    Public Voice As Object = CreateObject("SAPI.SpVoice")

    ''' <summary>
    ''' Name of the team of switch (w, playernumber), through the switch table.
    ''' </summary>
    Public Function Team(ByVal w As Object, ByVal playernumber As Object) As String
        Team = strName(((SwitchToRowIndex(w * 6 + playernumber + 1, 1) - 1) \ 6) * 6 + 1, 1)
    End Function

    ''' <summary>
    ''' Name of the player of switch (w, playernumber), through the switch table.
    ''' </summary>
    Public Function Player(ByVal w As Object, ByVal playernumber As Object) As String
        Player = strName(SwitchToRowIndex(w * 6 + playernumber + 1, 1), 1)
    End Function

    ''' <summary>
    ''' Raises the current error again with the given number and source.
    ''' </summary>
    Public Sub RaiseError(ByVal ErrNum As Integer, ByVal Source As String)
        Err.Raise(ErrNum, Source, Err.Description)
    End Sub
End Module
