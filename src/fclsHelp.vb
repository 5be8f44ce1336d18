' A help window that fills two labels with a shareware notice and the game's rules when it loads,
' closes from its button, and opens web pages from three link labels. Each link handler marks its
' link visited before starting the page, so the link's colour changes even if the launch fails.
Option Strict On

Imports System.Windows.Forms
Imports System.Diagnostics

Public Class fclsHelp
	Inherits System.Windows.Forms.Form

	Public Sub New()
		MyBase.New()

		'This call is required by the Windows Form Designer.
		InitializeComponent()

		'Add any initialization after the InitializeComponent() call
	End Sub

	Private Sub fclsHelp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		' vbLf and Chr(10) are the same line-feed character, so every break in both labels renders
		' alike.
		Label1.Text = " PrinoRex Simon is SHAREWARE and " & vbLf & " comes WITHOUT ANY WARRANTY whatsoever. " & _
		Chr(10) & Chr(10) & " For notices on upgrades and bugfixes,  " & Chr(10) & " register (free) at http://www.tunegames.example/ " & _
		Chr(10) & Chr(10) & " If you like Simon, encourage this  " & Chr(10) & " software writer by sending US$2 " & Chr(10) & " via the website, " & _
		"or by cash or cheque. " & Chr(10) & Chr(10) & " Click on link below for more details: "

		Label2.Text = " This is a deceptively simple game for children of all ages. " & Chr(10) & _
		Chr(10) & " How long can you follow Simon's tune? " & Chr(10) & Chr(10) & _
		" Simon will start with a ONE note. Get it right and he will  " & Chr(10) & _
		" give you the second note, but not before he plays the first   " & Chr(10) & _
		" note first. Get the sequence right and Simon plays the   " & Chr(10) & _
		" tune again, but now with the third note added. " & Chr(10) & Chr(10) & _
		" Just follow Simon and see how long your tune can be!  " & Chr(10) & Chr(10) & _
		" Hint: Changing the playback speed (under Options) may  " & Chr(10) & _
		" help improve your score. "

	End Sub

	Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
		Me.Close()
	End Sub

	Private Sub LinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
		LinkLabel1.LinkVisited = True
		' Process.Start with a web address hands it to the system's default browser rather than
		' running a program.
		Process.Start("http://www.advert.example/10001")
	End Sub

	Private Sub LinkLabel2_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
		LinkLabel2.LinkVisited = True
		Process.Start("http://www.tunegames.example/")
	End Sub

	Private Sub LinkLabel3_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
		LinkLabel3.LinkVisited = True
		' This opens the same address as LinkLabel2, so both links lead to one page.
		Process.Start("http://www.tunegames.example/")
	End Sub

End Class
