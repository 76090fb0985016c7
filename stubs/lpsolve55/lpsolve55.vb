' Stand-in for the lp_solve 5.5 .NET wrapper class: the members modRunLP uses, calling Debian's
' liblpsolve55.so. Callers hold a model as an Integer id; the native pointer stays in a table here,
' so the ids stay valid in a 64-bit process.
Imports System.IO
Imports System.Runtime.InteropServices

Public Class lpsolve55
    Private Const LpLib As String = "/usr/lib/lp_solve/liblpsolve55.so"

    ''' <summary>
    ''' Only three of the library's result codes are named here, and the message mask below is a
    ''' subset of the library's flags. solve casts any other code it gets into this enum as an
    ''' unnamed number, for example 2 for an infeasible model.
    ''' </summary>
    Public Enum lpsolve_return
        OPTIMAL = 0
        SUBOPTIMAL = 1
        NOFEASFOUND = 13
    End Enum

    <Flags()> Public Enum lpsolve_msgmask
        MSG_PRESOLVE = 1
        MSG_LPFEASIBLE = 8
        MSG_LPOPTIMAL = 16
        MSG_MILPFEASIBLE = 128
        MSG_MILPEQUAL = 256
        MSG_MILPBETTER = 512
    End Enum

    Public Delegate Function abortfunc(ByVal lp As Integer, ByVal userhandle As Integer) As Integer
    Public Delegate Sub msgfunc(ByVal lp As Integer, ByVal userhandle As Integer, ByVal message As lpsolve_msgmask)

    <UnmanagedFunctionPointer(CallingConvention.Cdecl)> Private Delegate Function NativeAbort(ByVal lp As IntPtr, ByVal userhandle As IntPtr) As Integer
    <UnmanagedFunctionPointer(CallingConvention.Cdecl)> Private Delegate Sub NativeMsg(ByVal lp As IntPtr, ByVal userhandle As IntPtr, ByVal msg As Integer)

    Private Class Model
        Public Handle As IntPtr
        Public Abort As NativeAbort
        Public Msg As NativeMsg
    End Class

    Private Shared Models As New Dictionary(Of Integer, Model)
    Private Shared LastID As Integer

    <DllImport(LpLib, EntryPoint:="lp_solve_version")> Private Shared Sub n_version(ByRef major As Integer, ByRef minor As Integer, ByRef release As Integer, ByRef build As Integer)
    End Sub
    <DllImport(LpLib, EntryPoint:="read_LP")> Private Shared Function n_read_LP(ByVal filename As String, ByVal verbose As Integer, ByVal lp_name As String) As IntPtr
    End Function
    <DllImport(LpLib, EntryPoint:="set_outputfile")> Private Shared Function n_set_outputfile(ByVal lp As IntPtr, ByVal filename As String) As Byte
    End Function
    <DllImport(LpLib, EntryPoint:="set_timeout")> Private Shared Sub n_set_timeout(ByVal lp As IntPtr, ByVal sectimeout As IntPtr)
    End Sub
    <DllImport(LpLib, EntryPoint:="put_msgfunc")> Private Shared Sub n_put_msgfunc(ByVal lp As IntPtr, ByVal newmsg As NativeMsg, ByVal msghandle As IntPtr, ByVal mask As Integer)
    End Sub
    <DllImport(LpLib, EntryPoint:="put_abortfunc")> Private Shared Sub n_put_abortfunc(ByVal lp As IntPtr, ByVal newctrlc As NativeAbort, ByVal ctrlchandle As IntPtr)
    End Sub
    <DllImport(LpLib, EntryPoint:="solve")> Private Shared Function n_solve(ByVal lp As IntPtr) As Integer
    End Function
    <DllImport(LpLib, EntryPoint:="get_Ncolumns")> Private Shared Function n_get_Ncolumns(ByVal lp As IntPtr) As Integer
    End Function
    <DllImport(LpLib, EntryPoint:="get_objective")> Private Shared Function n_get_objective(ByVal lp As IntPtr) As Double
    End Function
    <DllImport(LpLib, EntryPoint:="print_solution")> Private Shared Sub n_print_solution(ByVal lp As IntPtr, ByVal columns As Integer)
    End Sub
    <DllImport(LpLib, EntryPoint:="delete_lp")> Private Shared Sub n_delete_lp(ByVal lp As IntPtr)
    End Sub

    ''' <summary>
    ''' The library is found by its fixed path, so the folder argument is not used; False when it
    ''' cannot be loaded.
    ''' </summary>
    Public Shared Function Init(Optional ByVal dllPath As String = ".") As Boolean
        Dim major, minor, release, build As Integer
        Try
            n_version(major, minor, release, build)
            Return major = 5
        Catch ex As DllNotFoundException
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Returns 0 when the file cannot be read.
    ''' </summary>
    Public Shared Function read_LP(ByVal filename As String, ByVal verbose As Integer, ByVal lp_name As String) As Integer
        Dim h As IntPtr = n_read_LP(NativePath(filename), verbose, lp_name)
        If h = IntPtr.Zero Then Return 0
        LastID += 1
        Models.Add(LastID, New Model With {.Handle = h})
        Return LastID
    End Function

    Public Shared Function set_outputfile(ByVal lp As Integer, ByVal filename As String) As Boolean
        Return n_set_outputfile(Models(lp).Handle, NativePath(filename)) <> 0
    End Function

    ''' <summary>
    ''' The native library opens file names as given, so backslashes become the system's separator
    ''' (as MONO_IOMAP does for managed code).
    ''' </summary>
    Private Shared Function NativePath(ByVal filename As String) As String
        If filename Is Nothing Then Return Nothing
        Return filename.Replace("\"c, Path.DirectorySeparatorChar)
    End Function

    Public Shared Sub set_timeout(ByVal lp As Integer, ByVal sectimeout As Integer)
        n_set_timeout(Models(lp).Handle, New IntPtr(sectimeout))
    End Sub

    Public Shared Sub put_msgfunc(ByVal lp As Integer, ByVal newmsg As msgfunc, ByVal msghandle As Integer, ByVal mask As Integer)
        Dim m As Model = Models(lp)
        m.Msg = Sub(p As IntPtr, h As IntPtr, msg As Integer) newmsg(lp, h.ToInt32(), CType(msg, lpsolve_msgmask))
        n_put_msgfunc(m.Handle, m.Msg, New IntPtr(msghandle), mask)
    End Sub

    Public Shared Sub put_abortfunc(ByVal lp As Integer, ByVal newctrlc As abortfunc, ByVal ctrlchandle As Integer)
        Dim m As Model = Models(lp)
        m.Abort = Function(p As IntPtr, h As IntPtr) newctrlc(lp, h.ToInt32())
        n_put_abortfunc(m.Handle, m.Abort, New IntPtr(ctrlchandle))
    End Sub

    Public Shared Function solve(ByVal lp As Integer) As lpsolve_return
        Return CType(n_solve(Models(lp).Handle), lpsolve_return)
    End Function

    Public Shared Function get_Ncolumns(ByVal lp As Integer) As Integer
        Return n_get_Ncolumns(Models(lp).Handle)
    End Function

    Public Shared Function get_objective(ByVal lp As Integer) As Double
        Return n_get_objective(Models(lp).Handle)
    End Function

    Public Shared Sub print_solution(ByVal lp As Integer, ByVal columns As Integer)
        n_print_solution(Models(lp).Handle, columns)
    End Sub

    Public Shared Sub delete_lp(ByVal lp As Integer)
        n_delete_lp(Models(lp).Handle)
        Models.Remove(lp)
    End Sub
End Class
