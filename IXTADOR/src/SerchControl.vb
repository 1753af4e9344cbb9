' Opens a search form by name through reflection and passes results back through shared fields.
' Every Start overload ends in the three-argument one. That overload clears SeachRresult and
' records the owner name. It then creates the form type from the running executable, hands it the
' arguments and shows it modally.
Imports VB = Microsoft.VisualBasic
Imports DorvaVex
Imports System
Imports System.Reflection
Imports System.IO.Path
Imports System.IO.File


Public Class SeachControl
    Public Shared Owner As String

    Public Shared Sub Start(ByVal SeachForm As Form)
        Dim OpenArgs As New Collection
        Dim ownerName As String
        ' The owner defaults to the declaring type name of the method that called this overload.
        ownerName = (New System.Diagnostics.StackFrame(1)).GetMethod.DeclaringType.Name
        Start(SeachForm.Name, ownerName, OpenArgs)
    End Sub

    Public Shared Sub Start(ByVal SeachForm As String)
        Dim OpenArgs As New Collection
        Dim ownerName As String
        ownerName = (New System.Diagnostics.StackFrame(1)).GetMethod.DeclaringType.Name
        Start(SeachForm, ownerName, OpenArgs)
    End Sub

    Public Shared Sub Start(ByVal SeachForm As String, ByVal OwnerForm As Form)
        Dim OpenArgs As New Collection
        Start(SeachForm, OwnerForm.Name, OpenArgs)
    End Sub

    Public Shared Sub Start(ByVal SeachForm As String, ByVal OwnerForm As String)
        Dim OpenArgs As New Collection
        Start(SeachForm, OwnerForm, OpenArgs)


    End Sub

    'Overload
    Public Shared Sub Start(ByVal SeachForm As String, ByVal OwnerForm As String, ByVal OpenArgs As Collection)
        RresultClear()

        Dim As1 As Assembly = Assembly.LoadFile(Application.ExecutablePath)

        ' Form names are looked up under the IRYO namespace with surrounding spaces trimmed; an
        ' unknown name returns silently, after the results were cleared and Owner was set.
        Dim t As Type = as1.GetType("IRYO." & Trim(SeachForm))
        Owner = OwnerForm

        If t Is Nothing Then
            Exit Sub
        End If

        Dim o As Object
        o = t.InvokeMember(vbNullString, Reflection.BindingFlags.CreateInstance, Nothing, Nothing, Nothing)

        ' The form type needs a writable field named Args that accepts a Collection; otherwise
        ' InvokeMember throws.
        t.InvokeMember("Args", Reflection.BindingFlags.SetField, Nothing, o, New Object() {OpenArgs})
        t.InvokeMember("ShowInTaskbar", Reflection.BindingFlags.SetProperty, Nothing, o, New Object() {False})

        Dim ans As Object = t.InvokeMember("ShowDialog", Reflection.BindingFlags.InvokeMethod, Nothing, o, Nothing)

    End Sub

    Public Shared Sub RresultClear()
        SeachRresult.SeachNotCancel = False
        SeachRresult.Col = New Collection
        SeachRresult.Name = ""
    End Sub
End Class


Public Class SeachRresult
    Public Shared Col As New Collection
    Public Shared Property SeachNotCancel As Boolean
    Public Shared Property Name As String

    Public Shared Property Code(Optional ByVal ItemName As String = "") As String
        Get
            ' Without a key, the first stored value is returned, since Collection indexes start at
            ' 1.
            If Len(ItemName) = 0 Then
                Return Col.Item(1)
            Else
                Return Col.Item(ItemName)
            End If
        End Get
        Set(ByVal value As String)
            ' Each set adds a new entry under the key; setting an existing key again throws
            ' instead of replacing the value.
            Col.Add(value, ItemName)
        End Set
    End Property


    Public Shared Property KA As String
    Public Shared Property ISHI As String
    Public Shared KEI1 As String
    Public Shared KEI2 As String

End Class
