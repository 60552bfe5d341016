' Persists a derived settings object's properties in one section of an INI file through IniFile,
' writing every property as a string and reading back every writable one. Both methods return
' False without touching anything when the file is missing.
Imports System.ComponentModel
Imports System.IO

Public MustInherit Class SettingsBase
    ''' <summary>
    ''' As a field rather than a property, this is not seen by TypeDescriptor.GetProperties, so it
    ''' is never saved or loaded.
    ''' </summary>
    Public LabelText As String
    Private TableName As String = "InEx"

    Public MustOverride Function DBConnectionString() As String

    Protected Sub New()
    End Sub

    Public Function GetLabelText() As String
        Return LabelText
    End Function

    Private Function GetDBDefaultPath() As String
        Return Path.Combine(AppDomain.CurrentDomain.SetupInformation.ApplicationBase, "thisPeriod.db")
    End Function
    Public Overridable Function SaveData(ByVal dbpath As String) As Boolean
        If File.Exists(dbpath) = False Then
            Return False
        End If

        Dim db As New IniFile(dbpath)
        ' Emptying the section first means keys left from earlier saves do not survive.
        db.ClearSection(TableName, String.Empty)
        For Each supporting As PropertyDescriptor In TypeDescriptor.GetProperties(CType(Me, Object))
            Call db.WriteValue(TableName, supporting.Name, CType(supporting.GetValue(CType(Me, Object)), String))
        Next
        Return True
    End Function

    Public Overridable Function LoadSettings(ByVal dbpath As String) As Boolean
        If File.Exists(dbpath) = False Then
            Return False
        End If
        Dim db As New IniFile(dbpath)

        For Each x As PropertyDescriptor In TypeDescriptor.GetProperties(CType(Me, Object))
            If x.IsReadOnly = False Then
                ' A missing key yields an empty string; for a Boolean property CBool("") throws,
                ' the empty Catch swallows it, and the property keeps its current value.
                Dim s As String = db.ReadValue(TableName, x.Name, String.Empty)
                Try
                    Select Case x.PropertyType.ToString()
                        Case GetType(Boolean).ToString()
                            x.SetValue(CType(Me, Object), CBool(s))
                        Case Else
                            x.SetValue(CType(Me, Object), s)
                    End Select
                Catch ex As Exception
                End Try
            End If
        Next
        Return True
    End Function

End Class
