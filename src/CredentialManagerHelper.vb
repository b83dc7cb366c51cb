' Stores one login record in Windows Credential Manager under a fixed generic target, with the
' password and optional extra data packed into a single UTF-16 blob. SaveCredential writes the
' blob with CredWriteW. GetCredential reads it back with CredReadW, splits it at the "|P360DATA|"
' separator and releases the native buffer with CredFree. CredentialExists probes the same target,
' and DeleteCredential removes it. All four methods use CredentialTarget and CRED_TYPE_GENERIC, so
' a record is found only when both match what was written, and each catches exceptions and reports
' failure as False.
Imports System.Runtime.InteropServices

''' <summary>
''' Helper para guardar y recuperar credenciales de Windows Credential Manager
''' API de Windows nativa - Compatible con Windows 10/11
''' Usado para Login Automático de P360 Pharma360 Desktop
''' </summary>
Public Class CredentialManagerHelper

    ' ========================================
    ' CONSTANTES Y ESTRUCTURAS
    ' ========================================
    Private Const CRED_TYPE_GENERIC As UInteger = 1
    ''' <summary>
    ''' Persist value 2 keeps the credential across logon sessions on this machine for the current
    ''' user, rather than only for the current session.
    ''' </summary>
    Private Const CRED_PERSIST_LOCAL_MACHINE As UInteger = 2

    ''' <summary>
    ''' Field order and the Unicode charset must match the native CREDENTIALW layout, because
    ''' CredWriteW receives this structure by reference and GetCredential overlays it on the buffer
    ''' CredReadW returns; reordering fields would misread every field after the change.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential, CharSet:=CharSet.Unicode)>
    Private Structure CREDENTIAL
        Public Flags As UInteger
        Public Type As UInteger
        Public TargetName As String
        Public Comment As String
        Public LastWritten As Runtime.InteropServices.ComTypes.FILETIME
        ''' <summary>
        ''' Size is in bytes, not characters: a 5-character password encoded as UTF-16 gives 10.
        ''' </summary>
        Public CredentialBlobSize As UInteger
        Public CredentialBlob As IntPtr
        Public Persist As UInteger
        Public AttributeCount As UInteger
        Public Attributes As IntPtr
        Public TargetAlias As String
        Public UserName As String
    End Structure

    ' ========================================
    ' IMPORTACIONES DE WINDOWS API
    ' ========================================
    <DllImport("advapi32.dll", EntryPoint:="CredWriteW", CharSet:=CharSet.Unicode, SetLastError:=True)>
    Private Shared Function CredWriteW(ByRef credential As CREDENTIAL, flags As UInteger) As Boolean
    End Function

    <DllImport("advapi32.dll", EntryPoint:="CredReadW", CharSet:=CharSet.Unicode, SetLastError:=True)>
    Private Shared Function CredReadW(targetName As String, type As UInteger, flags As UInteger, ByRef credential As IntPtr) As Boolean
    End Function

    <DllImport("advapi32.dll", EntryPoint:="CredDeleteW", CharSet:=CharSet.Unicode, SetLastError:=True)>
    Private Shared Function CredDeleteW(targetName As String, type As UInteger, flags As UInteger) As Boolean
    End Function

    <DllImport("advapi32.dll", EntryPoint:="CredFree", SetLastError:=True)>
    Private Shared Sub CredFree(buffer As IntPtr)
    End Sub

    ' ========================================
    ' CONSTANTE: Target name para P360 Pharma360 Desktop
    ' ========================================
    Public Shared ReadOnly Property CredentialTarget As String
        Get
            ' Every method looks up only this name, so changing it leaves any record saved under
            ' the old name unreachable.
            Return "P360_Pharma360_Desktop_Login"
        End Get
    End Property

    ' ========================================
    ' GUARDAR CREDENCIALES (usuario, contraseña Y token/sucursal)
    ' ========================================
    Public Shared Function SaveCredential(username As String, password As String, Optional additionalData As String = "") As Boolean
        Try
            ' Combinar contraseña y datos adicionales (token/sucursal)
            ' Formato: password|P360DATA|token_sucursal
            Dim combinedData As String = password
            ' Empty or Nothing additionalData stores the bare password, which is the same shape
            ' GetCredential treats as the format without extra data.
            If Not String.IsNullOrEmpty(additionalData) Then
                ' Example: password "abc" with data "T1" is stored as "abc|P360DATA|T1".
                combinedData = password & "|P360DATA|" & additionalData
            End If

            ' Convertir contraseña combinada a bytes
            Dim passwordBytes As Byte() = System.Text.Encoding.Unicode.GetBytes(combinedData)

            ' Crear estructura CREDENTIAL
            Dim cred As New CREDENTIAL()
            cred.Type = CRED_TYPE_GENERIC
            cred.TargetName = CredentialTarget
            cred.UserName = username
            cred.CredentialBlobSize = CUInt(passwordBytes.Length)
            ' The unmanaged copy exists only for the CredWriteW call and is released just below,
            ' whether or not the write succeeded.
            cred.CredentialBlob = Marshal.AllocHGlobal(passwordBytes.Length)
            cred.Persist = CRED_PERSIST_LOCAL_MACHINE
            cred.Comment = "P360 Pharma360 Desktop - Credenciales guardadas"

            ' Copiar contraseña al buffer de memoria no administrada
            Marshal.Copy(passwordBytes, 0, cred.CredentialBlob, passwordBytes.Length)

            ' Guardar en Windows Credential Manager
            Dim result As Boolean = CredWriteW(cred, 0)

            ' Liberar memoria
            Marshal.FreeHGlobal(cred.CredentialBlob)

            ' A False result comes from CredWriteW; the Win32 error is recorded through
            ' SetLastError but is not passed back to the caller.
            Return result

        Catch ex As Exception
            Return False
        End Try
    End Function

    ' ========================================
    ' RECUPERAR CONTRASEÑA
    ' ========================================
    Public Shared Function GetCredential(ByRef username As String, ByRef password As String, ByRef additionalData As String) As Boolean
        Try
            Dim credPtr As IntPtr = IntPtr.Zero

            ' Leer credencial de Windows Credential Manager
            If CredReadW(CredentialTarget, CRED_TYPE_GENERIC, 0, credPtr) Then
                ' Convertir puntero a estructura CREDENTIAL
                Dim cred As CREDENTIAL = DirectCast(Marshal.PtrToStructure(credPtr, GetType(CREDENTIAL)), CREDENTIAL)

                ' Username is assigned before the blob checks, so a record with an empty blob
                ' still returns True, with password and additionalData left as the caller passed
                ' them.
                username = cred.UserName

                ' Extraer contraseña y datos adicionales
                If cred.CredentialBlobSize > 0 AndAlso cred.CredentialBlob <> IntPtr.Zero Then
                    ' A VB array declaration takes the upper index, hence size minus one: 10 bytes
                    ' gives indices 0 to 9.
                    Dim passwordBytes(CInt(cred.CredentialBlobSize) - 1) As Byte
                    Marshal.Copy(cred.CredentialBlob, passwordBytes, 0, CInt(cred.CredentialBlobSize))
                    Dim combinedData As String = System.Text.Encoding.Unicode.GetString(passwordBytes)

                    ' Separar contraseña y datos adicionales
                    If combinedData.Contains("|P360DATA|") Then
                        ' Only the first two parts are used, so "p|P360DATA|a|P360DATA|b" yields
                        ' password "p" and data "a".
                        Dim parts() As String = combinedData.Split(New String() {"|P360DATA|"}, StringSplitOptions.None)
                        password = parts(0)
                        additionalData = If(parts.Length > 1, parts(1), "")
                    Else
                        ' Retrocompatibilidad: solo contraseña sin datos adicionales
                        password = combinedData
                        additionalData = ""
                    End If
                End If

                ' Liberar memoria
                CredFree(credPtr)

                ' The buffer returned by CredReadW is released with CredFree, not
                ' Marshal.FreeHGlobal, and only on this success path.
                Return True
            End If

            ' Reached when no record matches the target and type, or the read fails for another
            ' reason; the ByRef arguments are left unchanged.
            Return False

        Catch ex As Exception
            Return False
        End Try
    End Function

    ' ========================================
    ' ELIMINAR CREDENCIALES
    ' ========================================
    Public Shared Function DeleteCredential() As Boolean
        Try
            ' Returns False when nothing is stored, so this value alone does not tell an already
            ' missing record apart from a failed delete.
            Return CredDeleteW(CredentialTarget, CRED_TYPE_GENERIC, 0)
        Catch ex As Exception
            Return False
        End Try
    End Function

    ' ========================================
    ' VERIFICAR SI EXISTEN CREDENCIALES
    ' ========================================
    Public Shared Function CredentialExists() As Boolean
        Try
            Dim credPtr As IntPtr = IntPtr.Zero
            ' Reads the whole record only to test whether it exists, so the buffer is freed at
            ' once without reading its content.
            Dim result As Boolean = CredReadW(CredentialTarget, CRED_TYPE_GENERIC, 0, credPtr)

            If result Then
                CredFree(credPtr)
            End If

            Return result
        Catch ex As Exception
            Return False
        End Try
    End Function

End Class
