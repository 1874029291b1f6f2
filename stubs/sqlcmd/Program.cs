// Stand-in for SQL Server's sqlcmd tool, which can't be had on this machine. Run through the
// script "sqlcmd" beside this file, with this folder on PATH:
//   sqlcmd -S server[,port] [-d database] [-b] -i file
// It sends each batch of the file (batches end at GO lines) to the server over SqlClient and
// prints the server's messages and errors. As sqlcmd does, it exits 1 when it can't connect or
// read the file; an error in a batch makes it stop and exit 1 only with -b, else it goes on and
// exits 0.
using System;
using System.Collections.Generic;
using System.Data.SqlClient;
using System.IO;
using System.Text;
using System.Text.RegularExpressions;

static class Program
{
    static int Main(string[] args)
    {
        string server = null, database = "master", input = null;
        bool abortOnError = Array.IndexOf(args, "-b") >= 0;
        for (int i = 0; i + 1 < args.Length; i++)
        {
            switch (args[i])
            {
                case "-S": server = args[++i]; break;
                case "-d": database = args[++i]; break;
                case "-i": input = args[++i]; break;
            }
        }
        if (server == null || input == null)
        {
            Console.Error.WriteLine("usage: sqlcmd -S server[,port] [-d database] [-b] -i file");
            return 1;
        }
        if (!File.Exists(input) && File.Exists(input.Replace('\\', '/'))) input = input.Replace('\\', '/');
        try
        {
            var connection = new SqlConnectionStringBuilder { DataSource = server, InitialCatalog = database, UserID = "sa", Password = "sqlcmd", Pooling = false };
            using (var db = new SqlConnection(connection.ConnectionString))
            {
                db.InfoMessage += (sender, e) => Console.WriteLine(e.Message);
                db.Open();
                foreach (string batch in Batches(File.ReadAllText(input)))
                {
                    try
                    {
                        using (var command = new SqlCommand(batch, db))
                            command.ExecuteNonQuery();
                    }
                    catch (SqlException ex)
                    {
                        foreach (SqlError error in ex.Errors)
                            Console.Error.WriteLine("Msg {0}, Level {1}, State {2}, Server {3}, Line {4}\n{5}", error.Number, error.Class, error.State, error.Server, error.LineNumber, error.Message);
                        if (abortOnError) return 1;
                    }
                }
            }
        }
        catch (Exception ex) when (ex is SqlException || ex is IOException || ex is InvalidOperationException || ex is UnauthorizedAccessException)
        {
            Console.Error.WriteLine(ex.Message);
            return 1;
        }
        return 0;
    }

    static IEnumerable<string> Batches(string script)
    {
        var batch = new StringBuilder();
        foreach (string line in script.Replace("\r\n", "\n").Split('\n'))
        {
            if (Regex.IsMatch(line, @"^\s*GO\s*$", RegexOptions.IgnoreCase))
            {
                if (batch.ToString().Trim().Length > 0) yield return batch.ToString();
                batch.Clear();
            }
            else batch.AppendLine(line);
        }
        if (batch.ToString().Trim().Length > 0) yield return batch.ToString();
    }
}
