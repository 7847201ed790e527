Imports MT2SP

Module Program
    Sub Main()
        ' Builds one post entirely in memory and prints it; nothing is read from or written to any
        ' list or file here.
        Dim post As New BlogItem()
        post.TITLE = "Moving the blog"
        post.AUTHOR = "garvorio"
        post.BlogDATE = New Date(2010, 6, 30, 9, 15, 0)
        post.CATEGORY = "News"
        post.STATUS = "Publish"
        post.ALLOWCOMMENTS = "1"
        post.BODY = "The old posts are on their way to the new site."

        Dim first As New BlogComments()
        first.AUTHOR = "Ann"
        first.EMAIL = "ann@example.com"
        first.CommentDATE = New Date(2010, 6, 30, 10, 0, 0)
        first.COMMENT = "Good luck with the move."
        ' Comments reach the post only through its blogcomments list, and the order of Add calls
        ' is the order they are printed below.
        post.blogcomments.Add(first)

        Dim second As New BlogComments()
        second.AUTHOR = "Bob"
        second.URL = "http://bob.example"
        second.CommentDATE = New Date(2010, 7, 1, 8, 30, 0)
        second.COMMENT = "Will the old links still work?"
        post.blogcomments.Add(second)

        Console.WriteLine("Post: {0}", post.TITLE)
        ' The custom format shows minutes but drops seconds, so a time set to 9:15:00 prints as
        ' 09:15.
        Console.WriteLine("  by {0} on {1:yyyy-MM-dd HH:mm}, category {2}, status {3}, comments allowed: {4}",
                          post.AUTHOR, post.BlogDATE, post.CATEGORY, post.STATUS, post.ALLOWCOMMENTS)
        Console.WriteLine("  {0}", post.BODY)
        ' Count is 2 here because exactly two comments were added above.
        Console.WriteLine("Comments ({0}):", post.blogcomments.Count)
        For Each c As BlogComments In post.blogcomments
            Console.WriteLine("  {0} ({1:yyyy-MM-dd HH:mm}): {2}", c.AUTHOR, c.CommentDATE, c.COMMENT)
        Next

        ' Settings come from the shared default instance; each value is the configured one if a
        ' config file supplies it, otherwise the declared default.
        Dim s = Global.My.MySettings.Default
        Console.WriteLine("Settings:")
        Show("blogmig_sptest_Lists", s.blogmig_sptest_Lists)
        Show("blogmig_localhost_Lists", s.blogmig_localhost_Lists)
        Show("BlogImportFilePath", s.BlogImportFilePath)
        Show("ListsWSAddress", s.ListsWSAddress)
        Show("sr1_OldAttLocation", s.sr1_OldAttLocation)
        Show("sr1_NewAttLocation", s.sr1_NewAttLocation)
        Show("sr2_OldAttLocation", s.sr2_OldAttLocation)
        Show("sr2_NewAttLocation", s.sr2_NewAttLocation)
        Show("sr3_OldAttLocation", s.sr3_OldAttLocation)
        Show("sr3_NewAttLocation", s.sr3_NewAttLocation)
        Show("BlogPostListGUID", s.BlogPostListGUID)
        Show("BlogCommentListGUID", s.BlogCommentListGUID)
        Show("ListsXSDPath", s.ListsXSDPath)
    End Sub

    ''' <summary>
    ''' The label is passed in by hand, so it must be kept in step with the property actually read.
    ''' </summary>
    Private Sub Show(name As String, value As String)
        Console.WriteLine("  {0} = {1}", name, value)
    End Sub
End Module
