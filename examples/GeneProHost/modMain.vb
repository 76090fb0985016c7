' Example host: does what the herd-recording program does to start GenePro. The arguments are
' Activator.Init's, taken from the command line as they are.
Imports BBCommon

Module modMain

    <STAThread>
    Function Main(ByVal args() As String) As Integer
        If args.Length < 8 Then
            Console.Error.WriteLine("Usage: GeneProHost <language 0|1> <DB type 1|3|4> <host folder> <host DB file> <DB password> <databank ID> <name> <activation key> [<GenePro folder>]")
            Return 2
        End If

        Dim host As New HostMain(Trim(Replace(args(3), "*", " ")))
        ' DB type 3 is a Devisa database, the others DorriFen ones.
        If Not IO.File.Exists(host.DBFile) Then host.CreateDB(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, If(Trim(args(1)) = "3", "devisadb.sql", "hostdb.sql")))
        Dim mating As New HostMating(host)

        Dim gp As New TorleVio.GenePro.Activator
        gp.Init(args)
        Try
            gp.SetObjRef(0, mating)
            gp.SetObjRef(1, mating.Inseminations)
            gp.SetObjRef(2, host)
        Catch ex As NullReferenceException
            Console.Error.WriteLine("GenePro did not start: the activation key was not accepted.")
            Return 1
        End Try
        gp.Show(True)
        Return 0
    End Function

End Module
