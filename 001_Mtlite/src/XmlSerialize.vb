' Writes UserSetting and SaveData objects to XML files and reads them back, building a new
' XmlSerializer on every call. Each save creates or overwrites the file at the given path. Each
' load replaces the caller's variable through ByRef, so a missing file or malformed XML throws to
' the caller.
Imports System.IO
Imports System.Xml.Serialization

Public Class XmlSerialize
    Public Shared Sub U_Serialize(ByVal FilePath As String, ByVal us As UserSetting)
        Dim XmlSerializer As New XmlSerializer(GetType(UserSetting))
        Dim XmlFileStream As New FileStream(FilePath, FileMode.Create)

        XmlSerializer.Serialize(XmlFileStream, us)
        XmlFileStream.Close()
    End Sub


    Public Shared Sub U_DeSerialize(ByVal FilePath As String, ByRef us As UserSetting)
        Dim XmlSerializer As New XmlSerializer(GetType(UserSetting))
        Using XmlFileStream As New FileStream(FilePath, FileMode.Open)

            ' A new object is built, so any field absent from the file keeps its constructor
            ' default, not the caller's earlier value.
            us = CType(XmlSerializer.Deserialize(XmlFileStream), UserSetting)
        End Using
    End Sub


    Public Shared Sub S_Serialize(ByVal FilePath As String, ByVal sd As SaveData)
        Dim XmlSerializer As New XmlSerializer(GetType(SaveData))
        Dim XmlFileStream As New FileStream(FilePath, FileMode.Create)

        XmlSerializer.Serialize(XmlFileStream, sd)
        XmlFileStream.Close()
    End Sub


    Public Shared Sub S_DeSerialize(ByVal FilePath As String, ByRef sd As SaveData)
        Dim XmlSerializer As New XmlSerializer(GetType(SaveData))
        Using XmlFileStream As New FileStream(FilePath, FileMode.Open)

            sd = CType(XmlSerializer.Deserialize(XmlFileStream), SaveData)
        End Using
    End Sub

End Class
