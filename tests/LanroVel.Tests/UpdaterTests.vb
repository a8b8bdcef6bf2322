Imports System.IO.Compression

' The updater downloads Update.zip over FTP and unpacks it over its working folder.
Public Class UpdaterTests

    <Fact>
    Public Sub DownloadsAndUnpacksTheUpdate()
        ' A fresh GUID-named root under the system temp path keeps each run's served, work and
        ' temp folders apart from other runs.
        Dim root = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "upd" & Guid.NewGuid().ToString("N"))).FullName
        Dim served = Directory.CreateDirectory(Path.Combine(root, "served")).FullName
        Dim work = Directory.CreateDirectory(Path.Combine(root, "work")).FullName
        Dim temp = Directory.CreateDirectory(Path.Combine(root, "temp")).FullName
        ' The nested Using blocks close the entry writer and then the archive, so Update.zip is
        ' complete on disk before the FTP server starts serving it.
        Using zip = ZipFile.Open(Path.Combine(served, "Update.zip"), ZipArchiveMode.Create)
            Using w As New StreamWriter(zip.CreateEntry("version.txt").Open())
                w.Write("2.0")
            End Using
        End Using
        Dim port = Hosts.FreePort()
        ' pyftpdlib runs as a child process bound to loopback, with the served folder as its root
        ' and one user account.
        Using ftp = Hosts.Start("/usr/bin/python3", $"-m pyftpdlib -i 127.0.0.1 -p {port} -d ""{served}"" -u upd -P secret")
            ' Waiting on the port keeps the updater from starting before the server accepts
            ' connections.
            Hosts.WaitForPort(port)
            ' The one argument packs URL, user name and password separated by pipes; work and temp
            ' are handed over as the program's folders.
            Using updater = Hosts.StartProgram("Update.exe", $"ftp://127.0.0.1:{port}/Update.zip|upd|secret", work, temp)
                Dim unpacked = Path.Combine(work, "version.txt")
                Dim until = DateTime.Now.AddSeconds(60)
                ' Polls every 200 ms for at most 60 seconds, leaving as soon as version.txt shows
                ' up in the work folder.
                While Not File.Exists(unpacked) AndAlso DateTime.Now < until
                    Threading.Thread.Sleep(200)
                End While
                Assert.True(File.Exists(unpacked), "the update was not unpacked")
                ' The file may appear before it has been fully written, so a short pause comes
                ' before its content is read.
                Threading.Thread.Sleep(500)
                Assert.Equal("2.0", File.ReadAllText(unpacked))
            End Using
        End Using
    End Sub

    ' A download that fails (the file is missing) unpacks nothing, not even an old Update.zip left in the temp folder.
    <Fact>
    Public Sub FailedDownloadUnpacksNothing()
        ' The layout matches the first test, but the FTP root is the old folder, which holds no
        ' Update.zip, so the download cannot succeed.
        Dim root = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "upd" & Guid.NewGuid().ToString("N"))).FullName
        Dim old = Directory.CreateDirectory(Path.Combine(root, "old")).FullName
        Dim work = Directory.CreateDirectory(Path.Combine(root, "work")).FullName
        Dim temp = Directory.CreateDirectory(Path.Combine(root, "temp")).FullName
        ' A stale Update.zip whose version.txt holds 1.0 is left in temp before the updater
        ' starts.
        File.WriteAllText(Path.Combine(old, "version.txt"), "1.0")
        ZipFile.CreateFromDirectory(old, Path.Combine(temp, "Update.zip"))
        Dim port = Hosts.FreePort()
        Using ftp = Hosts.Start("/usr/bin/python3", $"-m pyftpdlib -i 127.0.0.1 -p {port} -d ""{old}"" -u upd -P secret")
            Hosts.WaitForPort(port)
            Using updater = Hosts.StartProgram("Update.exe", $"ftp://127.0.0.1:{port}/Update.zip|upd|secret", work, temp)
                ' There is nothing to poll for here, so the test waits a fixed 15 seconds and then
                ' checks that version.txt never reached the work folder.
                Threading.Thread.Sleep(15000)
                Assert.False(File.Exists(Path.Combine(work, "version.txt")), "the old Update.zip was unpacked")
            End Using
        End Using
    End Sub

End Class
