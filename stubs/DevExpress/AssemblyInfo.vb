' Stand-in for the DevExpress WinForms suite (not served by any registry): one assembly for all the
' DevExpress namespaces that LanroVel and its updater use, written from their callers on plain WinForms.
<Assembly: System.Reflection.AssemblyTitle("DevExpress stand-in")>
