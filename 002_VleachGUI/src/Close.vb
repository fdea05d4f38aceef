''' <summary>
''' The prompt of RamChlorInput.closeProj: Yes saves (OK), No closes without saving (No), Cancel
''' keeps the project open (Cancel).
''' </summary>
Public Class Close

End Class
