''' <summary>
''' Small borderless wait window that shows the "one moment" picture while a long job runs. It is
''' modeless: callers set Location and TopMost, Show it, and Close it when the job is done.
''' </summary>
Public Class FormPleaseWait

End Class
