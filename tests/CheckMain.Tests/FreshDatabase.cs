using System;
using System.IO;
using CheckSettings;
using Xunit;

// One database and one shared connection for the whole program: the tests take turns.
[assembly: CollectionBehavior(DisableTestParallelization = true)]

/// <summary>
/// Points the program at a new database file, which the first connection makes from the schema,
/// and sets the MDB setting back afterwards.
/// </summary>
public class FreshDatabase : IDisposable
{
    readonly string _SavedMDB = CLSRegistry.Read("MDB");
    protected readonly string File = Path.Combine(Path.GetTempPath(), Guid.NewGuid() + ".mdb");

    public FreshDatabase()
    {
        Connection.MDB = File;
    }

    /// <summary>
    /// Drops the open connection, so that what follows reads the file as a new run of the program.
    /// </summary>
    protected void Reconnect()
    {
        Connection.MDB = File;
    }

    public void Dispose()
    {
        Connection.MDB = _SavedMDB;
        System.IO.File.Delete(File);
    }
}
