Option Strict Off
Option Explicit On

Imports System.Reflection

Public Class AssemblyInfo
    Private myType As System.Type = GetType(mainWindow)

    Public ReadOnly Property AsmName() As String
        Get
            Return myType.Assembly.GetName().Name.ToString
        End Get
    End Property

    Public ReadOnly Property AsmFQName() As String
        Get
            Return myType.Assembly.GetName().FullName.ToString
        End Get
    End Property

    Public ReadOnly Property CodeBase() As String
        Get
            Return myType.Assembly.CodeBase
        End Get
    End Property

    Public ReadOnly Property Copyright() As String
        Get
            'Set var. to the Assembly's custom attribute collection.
            Dim attributes() As Object = myType.Assembly.GetCustomAttributes(GetType(AssemblyCopyrightAttribute), False)
            Return CType(attributes(0), AssemblyCopyrightAttribute).Copyright
        End Get
    End Property

    Public ReadOnly Property Company() As String
        Get
            ' Set var. to the Assembly's custom attribute collection.
            Dim attributes() As Object = myType.Assembly.GetCustomAttributes(GetType(AssemblyCompanyAttribute), False)
            Return CType(attributes(0), AssemblyCompanyAttribute).Company
        End Get
    End Property

    Public ReadOnly Property Description() As String
        Get
            'Set var. to the Assembly's custom attribute collection.
            Dim attributes() As Object = myType.Assembly.GetCustomAttributes(GetType(AssemblyDescriptionAttribute), False)
            Return CType(attributes(0), AssemblyDescriptionAttribute).Description
        End Get
    End Property

    Public ReadOnly Property Product() As String
        Get
            ' Set var. to the Assembly's custom attribute collection.
            Dim attributes() As Object = myType.Assembly.GetCustomAttributes(GetType(AssemblyProductAttribute), False)
            Return CType(attributes(0), AssemblyProductAttribute).Product
        End Get
    End Property

    Public ReadOnly Property Title() As String
        Get
            ' Set var. to the Assembly's custom attribute collection.
            Dim attributes() As Object = myType.Assembly.GetCustomAttributes(GetType(AssemblyTitleAttribute), False)
            Return CType(attributes(0), AssemblyTitleAttribute).Title
        End Get
    End Property

    Public ReadOnly Property Version() As String
        Get
            Return myType.Assembly.GetName().Version.ToString
        End Get
    End Property
End Class
