// Stand-in for Mono's own LDAP client, Novell.Directory.Ldap (System.DirectoryServices runs on it):
// Mono's assembly, copied with the closing of a connection mended. Connection.shutdown (the Dispose
// of a DirectorySearcher or DirectoryEntry) closes the socket under the connection's reader thread
// (after the Unbind, when it bound with a password) and then aborts that thread. Unless the reader is
// idle on the socket at that moment, rather than reading a reply or the server's close that follows
// the Unbind, it dies of an unhandled ObjectDisposedException or SocketException, or the abort meets
// it there and Mono asserts (exception.c, ThreadAbortException): each ends the whole process. In the
// copy, shutdown leaves the socket open after the Unbind and, in place of the abort, ends the socket's
// receiving side, so that the reader reads the end of the stream and stops as it does when the server
// closes, and waits for it; then it closes the socket as before.
// run.sh writes the copy, with this assembly beside it, to a folder on MONO_PATH, which Mono searches
// before the GAC.
// Usage: mono NovellLdap.exe <Mono's Novell.Directory.Ldap.dll> <folder for the copy>
using System;
using System.IO;
using System.Linq;
using System.Net.Sockets;
using System.Threading;
using Mono.Cecil;
using Mono.Cecil.Cil;

namespace NovellLdap
{
    public static class Program
    {
        static void Main(string[] args)
        {
            var assembly = AssemblyDefinition.ReadAssembly(args[0]);
            var connection = assembly.MainModule.GetType("Novell.Directory.Ldap.Connection");
            var shutdown = connection.Methods.Single(m => m.Name == "shutdown").Body;
            var code = shutdown.Instructions;

            // "out_Renamed.Close();" after the Unbind: the stream is left open.
            var close = code.Single(i => i.Operand is MethodReference m && m.Name == "Close" && i.Previous.Operand is FieldReference f && f.Name == "out_Renamed");
            close.OpCode = OpCodes.Pop;
            close.Operand = null;

            // "reader.Abort();" becomes "StopReader(reader, socket, sock);".
            var abort = code.Single(i => i.Operand is MethodReference m && m.FullName == "System.Void System.Threading.Thread::Abort()");
            var il = shutdown.GetILProcessor();
            foreach (string field in new[] { "socket", "sock" })
            {
                il.InsertBefore(abort, il.Create(OpCodes.Ldarg_0));
                il.InsertBefore(abort, il.Create(OpCodes.Ldfld, connection.Fields.Single(f => f.Name == field)));
            }
            abort.OpCode = OpCodes.Call;
            abort.Operand = assembly.MainModule.ImportReference(typeof(Program).GetMethod(nameof(StopReader)));

            Directory.CreateDirectory(args[1]);
            assembly.Write(Path.Combine(args[1], Path.GetFileName(args[0])));
            string self = typeof(Program).Assembly.Location;
            File.Copy(self, Path.Combine(args[1], Path.GetFileName(self)), true);
        }

        /// <summary>Ends the receiving side of a connection's socket, so that its reader thread reads the end of the stream and stops, and waits for that thread.</summary>
        public static void StopReader(Thread reader, TcpClient socket, Socket sock)
        {
            if (reader == null) return;
            try { (socket != null ? socket.Client : sock).Shutdown(SocketShutdown.Receive); }
            catch (Exception) { } // a socket already closed has no reader left on it
            reader.Join();
        }
    }
}
