''' <summary>
''' Holds one shared instance of each installer form, plus module-wide strings and an integer flag,
''' so forms change pages by showing these existing instances instead of creating new ones.
''' </summary>
Module basCommon
    Public form1 As New wfmInstaller_1
    Public form2 As New wfmInstaller_2
    Public form3 As New wfmInstaller_3
    Public form4 As New wfmInstaller_4
    Public form5 As New wfmInstaller_5
    Public forme As New wfmInstaller_e
    Public gsTenkai As String
    Public gsInstall As String
    Public gsLog As String
    Public gsPassword As String
    Public gsKakunin As String
    Public gsInstans As String
    Public gsNetwork As String
    Public gsMode As String
    Public gsDBSave As String

    Public giEndFlg As Integer
End Module
