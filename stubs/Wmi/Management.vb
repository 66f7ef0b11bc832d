' Stand-in for WMI (System.Management), a Windows service that Mono does not provide. It holds only
' the members that Main.vb calls, and reads its instances from wmi.txt in the running program's
' folder: one instance a line, its object path, a space, then Property=Value pairs separated by
' spaces. No file means no instances.

Imports System.IO

Namespace System.Management

    Public Class ManagementObject

        Private ReadOnly objectPath As String

        Private values As Dictionary(Of String, String)

        Public Sub New(ByVal path As String)
            Me.objectPath = path
        End Sub

        Friend Sub New(ByVal path As String, ByVal values As Dictionary(Of String, String))
            Me.objectPath = path
            Me.values = values
        End Sub

        Friend ReadOnly Property ClassName() As String
            Get
                Return objectPath.Split("."c)(0)
            End Get
        End Property

        ' Finds the instance whose object path equals this one, ignoring case.
        Public Sub [Get]()
            For Each instance As ManagementObject In WmiFile.Instances()
                If String.Equals(instance.objectPath, objectPath, StringComparison.OrdinalIgnoreCase) Then
                    values = instance.values
                    Return
                End If
            Next
            Throw New ManagementException("Not found")
        End Sub

        ' Nothing where the instance lacks the property.
        Default Public ReadOnly Property Item(ByVal propertyName As String) As Object
            Get
                Dim value As String = Nothing
                ' System.Management throws a ManagementException for a property name the class
                ' does not have, instead of giving Nothing. It also returns each value in its CIM
                ' type, whereas here every value is a string.
                If values IsNot Nothing Then values.TryGetValue(propertyName, value)
                Return value
            End Get
        End Property

        Public ReadOnly Property Properties() As PropertyDataCollection
            Get
                Return New PropertyDataCollection(Me)
            End Get
        End Property

    End Class

    Public Class ManagementClass

        Private ReadOnly className As String

        Public Sub New(ByVal className As String)
            Me.className = className
        End Sub

        ' The instances of this class, in file order.
        Public Function GetInstances() As ManagementObjectCollection
            Return New ManagementObjectCollection(WmiFile.Instances().FindAll(
                Function(instance) String.Equals(instance.ClassName, className, StringComparison.OrdinalIgnoreCase)))
        End Function

    End Class

    Public Class ManagementObjectCollection
        Implements IEnumerable

        Private ReadOnly instances As List(Of ManagementObject)

        Friend Sub New(ByVal instances As List(Of ManagementObject))
            Me.instances = instances
        End Sub

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return instances.GetEnumerator()
        End Function

    End Class

    Public Class PropertyDataCollection

        Private ReadOnly owner As ManagementObject

        Friend Sub New(ByVal owner As ManagementObject)
            Me.owner = owner
        End Sub

        Default Public ReadOnly Property Item(ByVal propertyName As String) As PropertyData
            Get
                ' A missing property still yields a PropertyData whose Value is Nothing, whereas
                ' the real collection throws a ManagementException for an unknown name.
                Return New PropertyData(owner(propertyName))
            End Get
        End Property

    End Class

    Public Class PropertyData

        Private ReadOnly propertyValue As Object

        Friend Sub New(ByVal value As Object)
            Me.propertyValue = value
        End Sub

        Public ReadOnly Property Value() As Object
            Get
                Return propertyValue
            End Get
        End Property

    End Class

    Public Class ManagementException
        Inherits Exception

        Friend Sub New(ByVal message As String)
            MyBase.New(message)
        End Sub

    End Class

    Friend Module WmiFile

        Function Instances() As List(Of ManagementObject)
            Dim result As New List(Of ManagementObject)
            Dim file As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "wmi.txt")
            If Not IO.File.Exists(file) Then Return result
            For Each line As String In IO.File.ReadAllLines(file)
                Dim parts() As String = line.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
                If parts.Length = 0 Then Continue For
                Dim values As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
                For Each pair As String In parts.Skip(1)
                    Dim equals As Integer = pair.IndexOf("="c)
                    values(pair.Substring(0, equals)) = pair.Substring(equals + 1)
                Next
                result.Add(New ManagementObject(parts(0), values))
            Next
            Return result
        End Function

    End Module

End Namespace
