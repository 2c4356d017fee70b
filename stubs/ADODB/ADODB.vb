' Stand-in for the ADODB COM interop library, which is not to be had here. It stands for the
' vendor's licence database: Connection.Open always refuses, as a connection to an unreachable
' server does, so nothing is ever read from or written to a licence database.
Imports System.Runtime.InteropServices

Namespace ADODB

    Public Enum DataTypeEnum
        adVarChar = 200
    End Enum

    Public Enum ParameterDirectionEnum
        adParamInput = 1
    End Enum

    Public Class Connection
        Public Property ConnectionTimeout As Integer = 15

        Public Sub Open(ConnectionString As String)
            Throw New COMException("[Microsoft][ODBC Driver Manager] The licence database cannot be reached.", &H80004005)
        End Sub

        Public Sub Close()
        End Sub
    End Class

    Public Class Parameter
        Public Property Name As String
        Public Property Type As DataTypeEnum
        Public Property Direction As ParameterDirectionEnum
        Public Property Size As Integer
        Public Property Value As Object
    End Class

    Public Class Parameters
        Inherits List(Of Parameter)

        Public Sub Append(Item As Parameter)
            Add(Item)
        End Sub
    End Class

    Public Class Command
        Public Property ActiveConnection As Connection
        Public Property CommandText As String
        Public ReadOnly Property Parameters As New Parameters

        Public Function CreateParameter(Name As String, Type As DataTypeEnum, Direction As ParameterDirectionEnum, Size As Integer, Value As Object) As Parameter
            Return New Parameter With {.Name = Name, .Type = Type, .Direction = Direction, .Size = Size, .Value = Value}
        End Function

        ' No connection is ever open, so a command can never run.
        Public Function Execute() As Recordset
            Throw New COMException("Operation is not allowed when the object is closed.", &H800A0E78)
        End Function
    End Class

    Public Class Field
        Public Property Value As Object
    End Class

    Public Class Fields
        Private ReadOnly m_Fields As New Dictionary(Of String, Field)(StringComparer.OrdinalIgnoreCase)

        Default Public ReadOnly Property Item(Index As String) As Field
            Get
                If Not m_Fields.ContainsKey(Index) Then
                    Throw New COMException("Item cannot be found in the collection corresponding to the requested name or ordinal.", &H800A0CC1)
                End If
                Return m_Fields(Index)
            End Get
        End Property
    End Class

    ' A recordset that was never filled: it holds no rows.
    Public Class Recordset
        Public ReadOnly Property Fields As New Fields

        Public ReadOnly Property EOF As Boolean
            Get
                Return True
            End Get
        End Property
    End Class
End Namespace
