Imports System.Reflection

''' <summary>
''' Creates objects and forms by class name through reflection on this assembly.
''' </summary>
Public Class ObjectFinder

    ''' <summary>Creates an instance of a type via reflection</summary>
    ''' <param name="objectName">Name of the class to instantiate</param>
    ''' <returns>New object instance if successful, else Nothing</returns>
    Public Shared Function CreateObjectInstance(ByVal objectName As String) As Object
        Try
            ' Assumes that the object is defined in the same namespace as the
            ' currently executing assembly
            If objectName.LastIndexOf(".") = -1 Then

                objectName = System.Reflection.Assembly.GetExecutingAssembly.GetName.Name _
                    & "." & objectName
            End If

            ' Returns Nothing for an unknown type. Any exception, including one from the
            ' constructor, also gives Nothing.
            Return System.Reflection.Assembly.GetExecutingAssembly.CreateInstance(objectName)

        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    ''' <summary>Creates an instance of a form via reflection</summary>
    ''' <param name="formName">Name of the form class to instantiate</param>
    ''' <returns>New form instance if successful, else Nothing</returns>
    Public Shared Function CreateForm(ByVal formName As String) As System.Windows.Forms.Form
        ' CType throws if the object is not a Form. Nothing passes through unchanged.
        Return CType(CreateObjectInstance(formName), System.Windows.Forms.Form)
    End Function

End Class
