' Stand-in for Microsoft Office Outlook and Word, host programs that the program drives with
' CreateObject("Outlook.Application") and CreateObject("Word.Application"). Only the members the
' program calls are here; each records what it is handed in the host journal (JournalHotes), so a
' run can see the mail or the document that the program made.
Imports System.IO

Public Module JournalHotes
    ''' <summary>The journal file: JOURNAL_HOTES, else hotes.log in the temporary folder.</summary>
    Public ReadOnly Property Chemin As String
        Get
            Dim variable As String = Environment.GetEnvironmentVariable("JOURNAL_HOTES")
            Return If(String.IsNullOrEmpty(variable), Path.Combine(Path.GetTempPath(), "hotes.log"), variable)
        End Get
    End Property

    Public Sub Ecrire(ByVal titre As String, ByVal contenu As String)
        File.AppendAllText(Chemin, "== " & titre & vbLf & contenu & vbLf)
    End Sub
End Module

Namespace Outlook
    Public Class Application
        Public Function CreateItem(ByVal type As Integer) As MailItem
            Return New MailItem()
        End Function
    End Class

    Public Class MailItem
        Public Property Subject As String = ""
        Public Property Body As String = ""

        Public Sub Display()
            JournalHotes.Ecrire("outlook mail", "Objet: " & Subject & vbLf & Body)
        End Sub
    End Class
End Namespace

Namespace Word
    Public Class Application
        Public Property Visible As Boolean
        Public ReadOnly Property Documents As New Documents()
    End Class

    Public Class Documents
        Public Sub Add(Optional ByVal Template As Object = Nothing)
            If Template Is Nothing Then
                JournalHotes.Ecrire("word nouveau document", "")
            Else
                JournalHotes.Ecrire("word nouveau document d'après " & CStr(Template), File.ReadAllText(CStr(Template)))
            End If
        End Sub
    End Class
End Namespace
