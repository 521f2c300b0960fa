Imports System.Data.OleDb
''' <summary>
''' Connexion des analyses (cacao, café) et de l'empotage, sur la même base que TELLATOR_Cnx.
''' MdlTellator.main la prépare et l'ouvre.
''' </summary>
Public Module MdlSaigic
    Public SAIGIC_Cnx As New OleDbConnection
End Module
