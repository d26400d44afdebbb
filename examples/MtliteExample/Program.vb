Imports System.IO
Imports Mtlite

' Writes a settings file and a save file into the folder named on the command line, reads both
' back through XmlSerialize and prints what it read.
Module Program
    ''' <summary>
    ''' args(0) must name an existing folder; both files are written into it and then read back from
    ''' it.
    ''' </summary>
    Sub Main(ByVal args As String())
        Dim us As New UserSetting()
        us.BGMVolume = 80
        us.MsgSpeed = 3
        us.RomanOpt_Si = 2
        XmlSerialize.U_Serialize(Path.Combine(args(0), "UserSetting.xml"), us)

        Dim sd As New SaveData()
        sd.GameTittle = "Sample"
        sd.SaveEventName = New String() {"Opening"}
        ' Label names and flags are parallel jagged arrays: event 0 has labels Start and Goal with
        ' flags True and False.
        sd.SaveLabelName = New String()() {New String() {"Start", "Goal"}}
        sd.SaveLabelFlag = New Boolean()() {New Boolean() {True, False}}
        ' GameClearFlag is indexed without being created here, so SaveData must already provide
        ' it; the tests read back six entries.
        sd.GameClearFlag(5) = True
        XmlSerialize.S_Serialize(Path.Combine(args(0), "SaveData.xml"), sd)

        ' Both start as Nothing and are filled by the DeSerialize calls through their by-reference
        ' arguments.
        Dim readUs As UserSetting = Nothing
        Dim readSd As SaveData = Nothing
        XmlSerialize.U_DeSerialize(Path.Combine(args(0), "UserSetting.xml"), readUs)
        XmlSerialize.S_DeSerialize(Path.Combine(args(0), "SaveData.xml"), readSd)
        Console.WriteLine("BGMVolume={0} MsgSpeed={1} RomanOpt_Si={2}", readUs.BGMVolume, readUs.MsgSpeed, readUs.RomanOpt_Si)
        Console.WriteLine("GameTittle={0} SaveEventName={1}", readSd.GameTittle, readSd.SaveEventName(0))
        Console.WriteLine("SaveLabelName={0} SaveLabelFlag={1}", String.Join(",", readSd.SaveLabelName(0)), String.Join(",", readSd.SaveLabelFlag(0)))
        ' Only index 5 was set, so this prints False five times and then True.
        Console.WriteLine("GameClearFlag={0}", String.Join(",", readSd.GameClearFlag))
    End Sub
End Module
