' Holds save state as public fields for XmlSerialize's XML round trip.
Imports System.Xml.Serialization

Public Class SaveData
    Public VersionInfo As Integer
    Public GameTittle As String

    Public SaveEventName() As String '現在のEventName
    Public SaveLabelName()() As String
    Public SaveLabelFlag()() As Boolean


    ''' <summary>
    ''' Six flags, indices 0 through 5.
    ''' </summary>
    Public GameClearFlag(5) As Boolean

    Public Sub New()
    End Sub

End Class
