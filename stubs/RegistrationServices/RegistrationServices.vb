' Stands in for COM registration (System.Runtime.InteropServices.RegistrationServices), a Windows
' facility whose RegisterAssembly and UnregisterAssembly throw NotImplementedException under Mono:
' the classes' COM entries are written to and removed from Mono's registry (HKEY_CLASSES_ROOT, kept
' under MONO_REGISTRY_PATH when that is set).
Imports System.Reflection
Imports Microsoft.Win32

Namespace Global.System.Runtime.InteropServices

    ''' <summary>
    ''' Each class COM could create (public, not abstract, visible to COM, with a public constructor
    ''' taking no arguments) is entered under its ProgID and under its CLSID, as Windows enters it.
    ''' </summary>
    Public Class RegistrationServices

        Public Function RegisterAssembly(ByVal assembly As Assembly, ByVal flags As AssemblyRegistrationFlags) As Boolean
            For Each type As Type In ComClasses(assembly)
                Using progId As RegistryKey = Registry.ClassesRoot.CreateSubKey(Marshal.GenerateProgIdForType(type))
                    progId.SetValue("", type.FullName)
                    progId.CreateSubKey("CLSID").SetValue("", ClassId(type))
                End Using
                Using server As RegistryKey = Registry.ClassesRoot.CreateSubKey("CLSID\" & ClassId(type) & "\InprocServer32")
                    server.SetValue("", "mscoree.dll")
                    server.SetValue("Class", type.FullName)
                    server.SetValue("Assembly", assembly.FullName)
                    server.SetValue("RuntimeVersion", assembly.ImageRuntimeVersion)
                    If (flags And AssemblyRegistrationFlags.SetCodeBase) <> 0 Then server.SetValue("CodeBase", assembly.CodeBase)
                End Using
            Next
            Return ComClasses(assembly).Length > 0
        End Function

        Public Function UnregisterAssembly(ByVal assembly As Assembly) As Boolean
            For Each type As Type In ComClasses(assembly)
                Registry.ClassesRoot.DeleteSubKeyTree(Marshal.GenerateProgIdForType(type), False)
                Registry.ClassesRoot.DeleteSubKeyTree("CLSID\" & ClassId(type), False)
            Next
            Return ComClasses(assembly).Length > 0
        End Function

        Private Shared Function ComClasses(ByVal assembly As Assembly) As Type()
            Return Array.FindAll(assembly.GetExportedTypes(), Function(t) t.IsClass AndAlso Not t.IsAbstract AndAlso Not t.ContainsGenericParameters AndAlso t.GetConstructor(Type.EmptyTypes) IsNot Nothing AndAlso ComVisible(t))
        End Function

        ''' <summary>
        ''' The type's own ComVisible attribute decides, else the assembly's; without either, it is visible.
        ''' </summary>
        Private Shared Function ComVisible(ByVal type As Type) As Boolean
            Dim visible As Attribute = Attribute.GetCustomAttribute(type, GetType(ComVisibleAttribute), False)
            If visible Is Nothing Then visible = Attribute.GetCustomAttribute(type.Assembly, GetType(ComVisibleAttribute))
            Return visible Is Nothing OrElse CType(visible, ComVisibleAttribute).Value
        End Function

        ''' <summary>
        ''' The Guid attribute's value; without one Windows generates the CLSID from the type's name
        ''' (Mono's Type.GUID is empty), here an MD5 hash of the type's and the assembly's names.
        ''' </summary>
        Private Shared Function ClassId(ByVal type As Type) As String
            Dim given As Attribute = Attribute.GetCustomAttribute(type, GetType(GuidAttribute), False)
            Dim id As Guid
            If given IsNot Nothing Then
                id = New Guid(CType(given, GuidAttribute).Value)
            Else
                Using md5 As Security.Cryptography.MD5 = Security.Cryptography.MD5.Create()
                    id = New Guid(md5.ComputeHash(Text.Encoding.Unicode.GetBytes(type.FullName & ", " & type.Assembly.GetName().Name)))
                End Using
            End If
            Return id.ToString("B").ToUpperInvariant()
        End Function
    End Class

End Namespace
