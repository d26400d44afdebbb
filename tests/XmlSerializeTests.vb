Imports System.IO
Imports Xunit

Public Class XmlSerializeTests
    ''' <summary>
    ''' xUnit builds a new instance per test, so each test writes into its own random temp folder.
    ''' </summary>
    Private ReadOnly Folder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName

    <Fact>
    Public Sub SettingsRoundTripReplacesAnOlderLongerFile()
        Dim file As String = Path.Combine(Folder, "UserSetting.xml")
        ' 5000 characters of junk, longer than the XML that replaces them. The round trip passes
        ' only if U_Serialize replaces the file instead of overwriting from the start and leaving
        ' trailing bytes.
        System.IO.File.WriteAllText(file, New String("x"c, 5000))
        Dim us As New UserSetting()
        us.BGMVolume = 70
        us.VoiceVolume = 40
        us.ScreenMode = 1
        us.MsgSpeed = 3
        us.RomanOpt_N = 2
        XmlSerialize.U_Serialize(file, us)

        Dim read As UserSetting = Nothing
        XmlSerialize.U_DeSerialize(file, read)
        ' A different object shows the result was built from the file, not handed back.
        Assert.NotSame(us, read)
        Assert.Equal(New Integer() {70, 40, 1, 3, 2}, New Integer() {read.BGMVolume, read.VoiceVolume, read.ScreenMode, read.MsgSpeed, read.RomanOpt_N})
    End Sub

    <Fact>
    Public Sub SaveDataRoundTripKeepsJaggedArraysAndClearFlags()
        Dim file As String = Path.Combine(Folder, "SaveData.xml")
        Dim sd As New SaveData()
        sd.GameTittle = "Title"
        sd.SaveEventName = New String() {"E1", "E2"}
        ' Inner arrays of different lengths, 1 and 2, check that the jagged shape survives.
        sd.SaveLabelName = New String()() {New String() {"A"}, New String() {"B", "C"}}
        sd.SaveLabelFlag = New Boolean()() {New Boolean() {True}, New Boolean() {False, True}}
        sd.GameClearFlag(0) = True
        sd.GameClearFlag(5) = True
        XmlSerialize.S_Serialize(file, sd)

        Dim read As SaveData = Nothing
        XmlSerialize.S_DeSerialize(file, read)
        Assert.Equal("Title", read.GameTittle)
        Assert.Equal(sd.SaveEventName, read.SaveEventName)
        Assert.Equal(sd.SaveLabelName, read.SaveLabelName)
        Assert.Equal(sd.SaveLabelFlag, read.SaveLabelFlag)
        ' Array equality compares length and elements, so this checks both the six-entry length
        ' and that only indexes 0 and 5 are True.
        Assert.Equal(New Boolean() {True, False, False, False, False, True}, read.GameClearFlag)
    End Sub

    <Fact>
    Public Sub ReadingAMissingFileThrows()
        Dim us As UserSetting = Nothing
        Dim sd As SaveData = Nothing
        ' Neither reader catches a missing file; the FileNotFoundException reaches the caller.
        Assert.Throws(Of FileNotFoundException)(Sub() XmlSerialize.U_DeSerialize(Path.Combine(Folder, "none.xml"), us))
        Assert.Throws(Of FileNotFoundException)(Sub() XmlSerialize.S_DeSerialize(Path.Combine(Folder, "none.xml"), sd))
    End Sub
End Class
