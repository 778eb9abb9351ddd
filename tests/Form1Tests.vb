' Builds a Form1 and checks that TextBox1 shows the eight commands in order and is read-only.
' Tests in this assembly run one at a time, so LinkTests' working-directory switch cannot reach
' other tests.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class Form1Tests

    <Fact>
    Public Sub ListsTheEightCommandsReadOnly()
        Using form As New UNIVERSAL_DNS_FIXER.Form1()
            Assert.Equal({"ipconfig /flushdns", "ipconfig /registerdns", "ipconfig /release", "ipconfig /renew",
                          "NETSH winsock reset catalog", "NETSH int ipv4 reset reset.log", "NETSH int ipv6 reset reset.log", "Exit"},
                         form.TextBox1.Lines)
            Assert.True(form.TextBox1.ReadOnly)
        End Using
    End Sub
End Class
