Imports MT2SP
Imports Xunit

''' <summary>
''' These tests treat BlogItem and BlogComments as plain data holders whose values come back exactly
''' as stored.
''' </summary>
Public Class BlogItemTests
    <Fact>
    Public Sub PostKeepsItsFieldsAndTwoComments()
        Dim post As New BlogItem()
        post.TITLE = "Moving"
        post.AUTHOR = "garvorio"
        post.BlogDATE = New Date(2010, 6, 30)
        post.BODY = "Body text"
        post.CATEGORY = "News"
        post.ALLOWCOMMENTS = "yes"
        Dim first As New BlogComments()
        first.AUTHOR = "Ann"
        first.COMMENT = "Hello"
        first.EMAIL = "ann@example.com"
        first.CommentDATE = New Date(2010, 7, 1)
        Dim second As New BlogComments()
        second.AUTHOR = "Bob"
        second.COMMENT = "Thanks"
        second.URL = "http://bob.example"
        second.IP = "192.0.2.7"
        ' Comments are indexed in Add order, so index 0 is the first one added and index 1 the
        ' second.
        post.blogcomments.Add(first)
        post.blogcomments.Add(second)

        Assert.Equal("Moving", post.TITLE)
        Assert.Equal("garvorio", post.AUTHOR)
        Assert.Equal(New Date(2010, 6, 30), post.BlogDATE)
        Assert.Equal("Body text", post.BODY)
        Assert.Equal("News", post.CATEGORY)
        Assert.Equal("yes", post.ALLOWCOMMENTS)
        Assert.Equal(2, post.blogcomments.Count)
        Assert.Equal("Ann", post.blogcomments(0).AUTHOR)
        Assert.Equal("Hello", post.blogcomments(0).COMMENT)
        Assert.Equal("ann@example.com", post.blogcomments(0).EMAIL)
        Assert.Equal(New Date(2010, 7, 1), post.blogcomments(0).CommentDATE)
        Assert.Equal("Bob", post.blogcomments(1).AUTHOR)
        Assert.Equal("Thanks", post.blogcomments(1).COMMENT)
        Assert.Equal("http://bob.example", post.blogcomments(1).URL)
        Assert.Equal("192.0.2.7", post.blogcomments(1).IP)
    End Sub

    <Fact>
    Public Sub NewObjectsHoldTheStatedDefaults()
        ' Unset string fields are Nothing rather than empty strings, and unset dates equal New
        ' Date(), which is Date.MinValue.
        Dim post As New BlogItem()
        Assert.Null(post.TITLE)
        Assert.Null(post.AUTHOR)
        Assert.Null(post.BODY)
        Assert.Null(post.ALLOWCOMMENTS)
        Assert.Equal(New Date(), post.BlogDATE)
        Dim comment As New BlogComments()
        Assert.Null(comment.COMMENT)
        Assert.Null(comment.AUTHOR)
        Assert.Equal(New Date(), comment.CommentDATE)

        ' blogcomments starts as an empty list, not Nothing, which is why the first test can call
        ' Add without creating the list itself.
        Assert.Empty(post.blogcomments)

        ' The setter keeps the very list object it is given rather than a copy, and it also
        ' accepts Nothing, so code reading blogcomments cannot assume it is always set.
        Dim replacement As New List(Of BlogComments) From {comment}
        post.blogcomments = replacement
        Assert.Same(replacement, post.blogcomments)
        post.blogcomments = Nothing
        Assert.Null(post.blogcomments)
    End Sub
End Class
