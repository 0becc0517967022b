' Holds the student photo and identity-document type that the report receives as its data source.
Imports System.Drawing

Namespace Relatorios.Alunos.AN22
  Public Class Formula

#Region "Propriedades"

    Public Property FotoAluno As System.Drawing.Image

    Public Property TipoDocIdent As String

#End Region

  End Class
End Namespace
