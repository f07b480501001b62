''' <summary>
''' Encrypts or decrypts the text in the source boxes with crypt's 128-bit methods under one shared
''' key, and writes each result to the matching target box.
''' </summary>
Public Class Form1
    'global variables
    Public cp As New crypt
    ''' <summary>
    ''' The key is computed once for each form instance, so both buttons use the same value.
    ''' </summary>
    Public key As String = cp.EncryptString128Bit("mvzgbcjnchxhpksioszfaxbyoeleiwxn", "izlpktncrfizxfrohzsocxbupyafrcjt")


    

    'encode click
    Private Sub btnencode_Click(sender As Object, e As EventArgs) Handles btnencode.Click
        encode_target.Text = cp.EncryptString128Bit(encode_source.Text, key)

    End Sub

    'decode click
    Private Sub btndecode_Click(sender As Object, e As EventArgs) Handles btndecode.Click
        decode_target.Text = cp.DecryptString128Bit(decode_source.Text, key)

    End Sub


End Class
