' Stand-in for lp_solve 5.5's .NET wrapper (lpsolve55.dll), which is not to be had here: the
' same Shared members, calling Debian's liblpsolve55.so (package lp-solve) directly. The dllmap in
' QualaDex.exe.config points "lpsolve55" at it. The program keeps the lp handle in an Integer:
' this class hands out small numbers and keeps the native pointers behind them. Arrays come in as
' ByRef first element, so the native side reads the elements that follow it.
Imports System.Runtime.InteropServices

Namespace LpSolveApi

    Public Class lpsolve55

        Private Const Library As String = "lpsolve55"
        Private Shared ReadOnly LpHandles As New Dictionary(Of Integer, IntPtr)
        Private Shared NextHandle As Integer = 1

        <DllImport(Library, EntryPoint:="make_lp")> Private Shared Function make_lp_native(ByVal rows As Integer, ByVal columns As Integer) As IntPtr
        End Function
        <DllImport(Library, EntryPoint:="delete_lp")> Private Shared Sub delete_lp_native(ByVal lp As IntPtr)
        End Sub
        <DllImport(Library, EntryPoint:="set_outputfile")> Private Shared Function set_outputfile_native(ByVal lp As IntPtr, ByVal filename As String) As <MarshalAs(UnmanagedType.U1)> Boolean
        End Function
        <DllImport(Library, EntryPoint:="set_col_name")> Private Shared Function set_col_name_native(ByVal lp As IntPtr, ByVal column As Integer, ByVal name As String) As <MarshalAs(UnmanagedType.U1)> Boolean
        End Function
        <DllImport(Library, EntryPoint:="set_add_rowmode")> Private Shared Function set_add_rowmode_native(ByVal lp As IntPtr, <MarshalAs(UnmanagedType.U1)> ByVal turnon As Boolean) As <MarshalAs(UnmanagedType.U1)> Boolean
        End Function
        <DllImport(Library, EntryPoint:="add_constraintex")> Private Shared Function add_constraintex_native(ByVal lp As IntPtr, ByVal count As Integer, ByRef row As Double, ByRef colno As Integer, ByVal constr_type As Integer, ByVal rh As Double) As <MarshalAs(UnmanagedType.U1)> Boolean
        End Function
        <DllImport(Library, EntryPoint:="set_obj_fnex")> Private Shared Function set_obj_fnex_native(ByVal lp As IntPtr, ByVal count As Integer, ByRef row As Double, ByRef colno As Integer) As <MarshalAs(UnmanagedType.U1)> Boolean
        End Function
        <DllImport(Library, EntryPoint:="solve")> Private Shared Function solve_native(ByVal lp As IntPtr) As Integer
        End Function
        <DllImport(Library, EntryPoint:="write_lp")> Private Shared Function write_lp_native(ByVal lp As IntPtr, ByVal filename As String) As <MarshalAs(UnmanagedType.U1)> Boolean
        End Function
        <DllImport(Library, EntryPoint:="print_lp")> Private Shared Sub print_lp_native(ByVal lp As IntPtr)
        End Sub
        <DllImport(Library, EntryPoint:="print_str")> Private Shared Sub print_str_native(ByVal lp As IntPtr, ByVal str As String)
        End Sub
        <DllImport(Library, EntryPoint:="print_objective")> Private Shared Sub print_objective_native(ByVal lp As IntPtr)
        End Sub
        <DllImport(Library, EntryPoint:="print_solution")> Private Shared Sub print_solution_native(ByVal lp As IntPtr, ByVal columns As Integer)
        End Sub
        <DllImport(Library, EntryPoint:="print_constraints")> Private Shared Sub print_constraints_native(ByVal lp As IntPtr, ByVal columns As Integer)
        End Sub
        <DllImport(Library, EntryPoint:="print_duals")> Private Shared Sub print_duals_native(ByVal lp As IntPtr)
        End Sub
        <DllImport(Library, EntryPoint:="get_Ncolumns")> Private Shared Function get_Ncolumns_native(ByVal lp As IntPtr) As Integer
        End Function
        <DllImport(Library, EntryPoint:="get_Nrows")> Private Shared Function get_Nrows_native(ByVal lp As IntPtr) As Integer
        End Function
        <DllImport(Library, EntryPoint:="get_variables")> Private Shared Function get_variables_native(ByVal lp As IntPtr, ByRef var As Double) As <MarshalAs(UnmanagedType.U1)> Boolean
        End Function
        <DllImport(Library, EntryPoint:="get_sensitivity_obj")> Private Shared Function get_sensitivity_obj_native(ByVal lp As IntPtr, ByRef objfrom As Double, ByRef objtill As Double) As <MarshalAs(UnmanagedType.U1)> Boolean
        End Function
        <DllImport(Library, EntryPoint:="get_dual_solution")> Private Shared Function get_dual_solution_native(ByVal lp As IntPtr, ByRef duals As Double) As <MarshalAs(UnmanagedType.U1)> Boolean
        End Function

        ''' <summary>The wrapper loads the library from the path; here the dllmap has found it already.</summary>
        Public Shared Function Init(ByVal path As String) As Boolean
            ' The path is ignored and True comes back even when the library cannot be loaded, so a
            ' missing library shows only at the first native call, as DllNotFoundException, where
            ' the wrapper's Init returns False for it.
            Return True
        End Function

        ''' <summary>A new model; 0 when the library could not make it.</summary>
        Public Shared Function make_lp(ByVal rows As Integer, ByVal columns As Integer) As Integer
            Dim lp As IntPtr = make_lp_native(rows, columns)
            If lp = IntPtr.Zero Then Return 0
            SyncLock LpHandles
                Dim handle As Integer = NextHandle
                NextHandle += 1
                LpHandles(handle) = lp
                Return handle
            End SyncLock
        End Function

        ''' <summary>
        ''' A number that make_lp did not hand out, or that delete_lp has already freed, throws
        ''' KeyNotFoundException here, where the wrapper passes any number straight to the library.
        ''' </summary>
        Private Shared Function Native(ByVal lp As Integer) As IntPtr
            SyncLock LpHandles
                Return LpHandles(lp)
            End SyncLock
        End Function

        ''' <summary>Frees the model; its number is not valid after this.</summary>
        Public Shared Sub delete_lp(ByVal lp As Integer)
            SyncLock LpHandles
                delete_lp_native(LpHandles(lp))
                LpHandles.Remove(lp)
            End SyncLock
        End Sub

        ''' <summary>Sends the print_* output to the file; an empty name sends it back to the console.</summary>
        Public Shared Function set_outputfile(ByVal lp As Integer, ByVal filename As String) As Boolean
            ' Backslashes become the platform's separator here, which the wrapper does not do, so
            ' Windows-style paths from the program still name the right file.
            If filename <> "" Then filename = filename.Replace("\"c, IO.Path.DirectorySeparatorChar)
            Return set_outputfile_native(Native(lp), filename)
        End Function

        Public Shared Function set_col_name(ByVal lp As Integer, ByVal column As Integer, ByVal name As String) As Boolean
            Return set_col_name_native(Native(lp), column, name)
        End Function

        Public Shared Function set_add_rowmode(ByVal lp As Integer, ByVal turnon As Boolean) As Boolean
            Return set_add_rowmode_native(Native(lp), turnon)
        End Function

        ''' <summary>Adds a row: constr_type 1 is &lt;=, 2 is &gt;=, 3 is =.</summary>
        Public Shared Function add_constraintex(ByVal lp As Integer, ByVal count As Integer, ByRef row As Double, ByRef colno As Integer, ByVal constr_type As Integer, ByVal rh As Double) As Boolean
            Return add_constraintex_native(Native(lp), count, row, colno, constr_type, rh)
        End Function

        Public Shared Function set_obj_fnex(ByVal lp As Integer, ByVal count As Integer, ByRef row As Double, ByRef colno As Integer) As Boolean
            Return set_obj_fnex_native(Native(lp), count, row, colno)
        End Function

        ''' <summary>0 optimal, 1 sub-optimal, 2 infeasible, …</summary>
        Public Shared Function solve(ByVal lp As Integer) As Integer
            Return solve_native(Native(lp))
        End Function

        Public Shared Function write_lp(ByVal lp As Integer, ByVal filename As String) As Boolean
            ' Backslashes are rewritten the same way here, and a Nothing filename throws
            ' NullReferenceException before the library is called.
            Return write_lp_native(Native(lp), filename.Replace("\"c, IO.Path.DirectorySeparatorChar))
        End Function

        Public Shared Sub print_lp(ByVal lp As Integer)
            print_lp_native(Native(lp))
        End Sub

        Public Shared Sub print_str(ByVal lp As Integer, ByVal str As String)
            print_str_native(Native(lp), str)
        End Sub

        Public Shared Sub print_objective(ByVal lp As Integer)
            print_objective_native(Native(lp))
        End Sub

        Public Shared Sub print_solution(ByVal lp As Integer, ByVal columns As Integer)
            print_solution_native(Native(lp), columns)
        End Sub

        Public Shared Sub print_constraints(ByVal lp As Integer, ByVal columns As Integer)
            print_constraints_native(Native(lp), columns)
        End Sub

        Public Shared Sub print_duals(ByVal lp As Integer)
            print_duals_native(Native(lp))
        End Sub

        Public Shared Function get_Ncolumns(ByVal lp As Integer) As Integer
            Return get_Ncolumns_native(Native(lp))
        End Function

        Public Shared Function get_Nrows(ByVal lp As Integer) As Integer
            Return get_Nrows_native(Native(lp))
        End Function

        Public Shared Function get_variables(ByVal lp As Integer, ByRef var As Double) As Boolean
            Return get_variables_native(Native(lp), var)
        End Function

        Public Shared Function get_sensitivity_obj(ByVal lp As Integer, ByRef objfrom As Double, ByRef objtill As Double) As Boolean
            Return get_sensitivity_obj_native(Native(lp), objfrom, objtill)
        End Function

        Public Shared Function get_dual_solution(ByVal lp As Integer, ByRef duals As Double) As Boolean
            Return get_dual_solution_native(Native(lp), duals)
        End Function
    End Class

End Namespace
