' Lets a user's menu permissions be viewed and edited as check marks on a tree of up to four
' levels. On load, menu names are read from one INI-style file into TreeView1, then a second file
' supplies each node's checked state for the user code from major.temp_integer2_read(soft_title);
' Button1 writes the states back under the same keys and closes. Both files use position-based
' keys such as m_2_3 and p_2_3, so names, loaded marks and saved marks line up by each node's
' place in the tree. The can_change field stops AfterCheck from reacting while Load sets check
' marks.
Imports ini_reader
Imports System.Windows.Forms
Public Class user_options_all_v2010

    Dim user_option As New IniReader("")
    Dim user_option_perm As New IniReader("")
    ''' <summary>
    ''' Read by TreeView1_AfterCheck, which ignores Checked changes while this is False: during Load
    ''' and while a check-on cascade is being applied.
    ''' </summary>
    Dim can_change As Boolean = False

    Private Sub user_options_sms_v2010_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        Dim obj As New master
        ' Cleared before filling because each Checked assignment in tre_permission_filler raises
        ' AfterCheck; it is set back to True only at the end of Load.
        can_change = False
        Dim id As Integer = CInt(Val(major.temp_integer2_read(soft_title)))

        If id = 1 Then


        Else


        End If

        ' Failures while setting the title and the user name label are ignored, so the form still
        ' loads.
        Try
            Me.Text = major.sett_reader2_all(111, "caltevex")
            user_name_lable.Text = major.temp_string_read(soft_title)
        Catch ex As Exception

        End Try

        major.show_hide_progress(1)

        Try


            ' Both file names share the suffix from setting 17; for a suffix X the names come from
            ' info_X.mdf and the permissions from fontlist_X.dll.
            user_option.Filename = major.pathh("\data\base\info_" & major.sett_reader2_all(17, "caltevex") & ".mdf")
            user_option_perm.Filename = major.pathh("\data\base\fontlist_" & major.sett_reader2_all(17, "caltevex") & ".dll")


            ' If building the names fails, the error is shown and permissions are still loaded
            ' for the nodes that were built.
            Try
                Call tre_name_filler()
            Catch ex As Exception
                major.msg(ex.ToString)
            End Try
            Call tre_permission_filler()

        Catch ex As Exception

        End Try

        major.show_hide_progress(2)


        can_change = True

    End Sub

    ''' <summary>
    ''' Builds the tree from section main_menu_list_Panel1: menu_count top-level entries m_1 to m_N,
    ''' then up to 20 children per level under keys that append _index. For example, m_2_3_1 becomes
    ''' the first child of the third child of the second top node. Blank values are skipped below
    ''' the top level, but each top-level entry is added even when blank.
    ''' </summary>
    Sub tre_name_filler()

        Dim menu1_stg, menu2_stg, menu3_stg As String

        Dim post_count As Integer = user_option.ReadInteger("main_menu_list_Panel1", "menu_count", 0)

        If post_count > 0 Then
            ' BeginUpdate suspends repainting while nodes are added; the Finally block makes sure
            ' EndUpdate runs even if a read or an index throws.
            Me.TreeView1.BeginUpdate()
            Try
            For I = 1 To post_count

                menu1_stg = user_option.ReadString("main_menu_list_Panel1", "m_" & I.ToString, "")
                Me.TreeView1.Nodes.Add(menu1_stg)

                For g = 1 To 20

                    menu2_stg = user_option.ReadString("main_menu_list_Panel1", "m_" & I.ToString & "_" & g.ToString, "")

                    If menu2_stg <> "" Then
                        Me.TreeView1.Nodes(I - 1).Nodes.Add(menu2_stg)

                        For j As Integer = 1 To 20

                            menu3_stg = user_option.ReadString("main_menu_list_Panel1", "m_" & I.ToString & "_" & g.ToString & "_" & j.ToString, "")

                            If menu3_stg <> "" Then
                                Me.TreeView1.Nodes(I - 1).Nodes(g - 1).Nodes.Add(menu3_stg)
                                For k As Integer = 1 To 20
                                    menu3_stg = user_option.ReadString("main_menu_list_Panel1", "m_" & I.ToString & "_" & g.ToString & "_" & j.ToString & "_" & k.ToString, "")
                                    If menu3_stg <> "" Then
                                        Me.TreeView1.Nodes(I - 1).Nodes(g - 1).Nodes(j - 1).Nodes.Add(menu3_stg)
                                    End If

                                Next

                            End If

                        Next

                    End If

                Next

            Next
            Finally
                Me.TreeView1.EndUpdate()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Sets each node's Checked from section menu_user_permission_&lt;code&gt;, using p_ keys that
    ''' mirror the node's 1-based path, such as p_1_2 for the second child of the first top node.
    ''' Missing keys default to True, so a user with no saved section sees everything checked. Below
    ''' the top level it walks the nodes actually in the tree rather than the 20-slot scan used when
    ''' building.
    ''' </summary>
    Sub tre_permission_filler()

        Dim user_code As Integer = CInt(Val(major.temp_integer2_read(soft_title)))
        Dim mtext As String
        Dim perm As Boolean
        Dim post_count As Integer = user_option.ReadInteger("main_menu_list_Panel1", "menu_count", 0)

        If post_count > 0 Then
            Me.TreeView1.BeginUpdate()
            Try
                For I = 1 To post_count


                    perm = user_option_perm.ReadBoolean("menu_user_permission_" & user_code.ToString, "p_" & I.ToString, True)


                    If Me.TreeView1.Nodes(I - 1) IsNot Nothing Then
                        Me.TreeView1.Nodes(I - 1).Checked = perm

                        For j = 1 To Me.TreeView1.Nodes(I - 1).Nodes.Count


                            perm = user_option_perm.ReadBoolean("menu_user_permission_" & user_code.ToString, "p_" & I.ToString & "_" & j.ToString, True)


                            Me.TreeView1.Nodes(I - 1).Nodes(j - 1).Checked = perm

                            For k = 1 To Me.TreeView1.Nodes(I - 1).Nodes(j - 1).Nodes.Count


                                perm = user_option_perm.ReadBoolean("menu_user_permission_" & user_code.ToString, "p_" & I.ToString & "_" & j.ToString & "_" & k.ToString, True)


                                Me.TreeView1.Nodes(I - 1).Nodes(j - 1).Nodes(k - 1).Checked = perm

                                For g = 1 To Me.TreeView1.Nodes(I - 1).Nodes(j - 1).Nodes(k - 1).Nodes.Count

                                    mtext = "p_" & I.ToString & "_" & j.ToString & "_" & k.ToString & "_" & g.ToString


                                    perm = user_option_perm.ReadBoolean("menu_user_permission_" & user_code.ToString, mtext, True)

                                    Me.TreeView1.Nodes(I - 1).Nodes(j - 1).Nodes(k - 1).Nodes(g - 1).Checked = perm


                                Next

                            Next


                        Next
                    End If
                Next
            Catch ex As Exception
                ' Any exception stops the remaining assignments and is shown; EndUpdate still runs
                ' because it comes after the Try block.
                major.msg(ex.ToString)
            End Try
            Me.TreeView1.EndUpdate()
        End If

    End Sub

    ''' <summary>
    ''' Writes each node's Checked as the text True or False under the same section and p_ key
    ''' scheme that tre_permission_filler reads. The 0-based loop indexes become 1-based key parts,
    ''' so I=0, j=2 writes p_1_3, and a save followed by a load restores the same marks.
    ''' </summary>
    Sub menu_permission_saver(ByVal user_code As String)

        Dim mtext As String
        Dim mkey As String

        For I = 0 To Me.TreeView1.Nodes.Count - 1


            mtext = Me.TreeView1.Nodes(I).Checked.ToString

            user_option_perm.Write("menu_user_permission_" & user_code, "p_" & (I + 1).ToString, mtext)

            For j = 0 To Me.TreeView1.Nodes(I).Nodes.Count - 1

                mtext = Me.TreeView1.Nodes(I).Nodes(j).Checked.ToString

                user_option_perm.Write("menu_user_permission_" & user_code, "p_" & (I + 1).ToString & "_" & (j + 1).ToString, mtext)

                For k = 0 To Me.TreeView1.Nodes(I).Nodes(j).Nodes.Count - 1

                    mtext = Me.TreeView1.Nodes(I).Nodes(j).Nodes(k).Checked.ToString

                    user_option_perm.Write("menu_user_permission_" & user_code, "p_" & (I + 1).ToString & "_" & (j + 1).ToString & "_" & (k + 1).ToString, mtext)


                    For g = 0 To Me.TreeView1.Nodes(I).Nodes(j).Nodes(k).Nodes.Count - 1

                        mtext = Me.TreeView1.Nodes(I).Nodes(j).Nodes(k).Nodes(g).Checked.ToString

                        mkey = "p_" & (I + 1).ToString & "_" & (j + 1).ToString & "_" & (k + 1).ToString & "_" & (g + 1).ToString

                        user_option_perm.Write("menu_user_permission_" & user_code, mkey, mtext)

                    Next

                Next

            Next

        Next


    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' The user code is read again here rather than stored, and it is passed as text to form
        ' the section name.
        Dim user_code As Integer = CInt(Val(major.temp_integer2_read(soft_title)))

        major.show_hide_progress(1)

        ' A save failure is shown in a message box, and the form still closes afterward.
        Try
            Call menu_permission_saver(user_code.ToString)
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

        major.show_hide_progress(2)

        Me.Close()


    End Sub


    ''' <summary>
    ''' Checking a node that has children checks its direct children with can_change off, so they
    ''' don't cascade further. Checking a leaf checks its parent instead. Unchecking leaves
    ''' can_change on, so each child being unchecked raises this handler again, and the whole
    ''' subtree is cleared.
    ''' </summary>
    Private Sub TreeView1_AfterCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterCheck

        If can_change = False Then
            Exit Sub
        End If

        Try
            If e.Node.Checked = True Then
                can_change = False
                If e.Node.Nodes.Count > 0 Then
                    For I% = 0 To e.Node.Nodes.Count - 1
                        e.Node.Nodes(I%).Checked = True
                    Next
                Else
                    ' A top-level leaf has no parent; the exception this raises is swallowed by
                    ' the Catch, and can_change is still restored below.
                    e.Node.Parent.Checked = True
                End If
            Else
                For I% = 0 To e.Node.Nodes.Count - 1
                    e.Node.Nodes(I%).Checked = False
                Next
            End If
        Catch Ex As Exception

        End Try

        ' Reached on every path, including a swallowed exception. Nested calls made while
        ' unchecking also end here, leaving the flag True.
        can_change = True
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try
            Me.TreeView1.ExpandAll()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Try
            Me.TreeView1.CollapseAll()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Sets every node on the first three levels to match CheckBox1. Because can_change is True
    ''' here, each assignment also runs TreeView1_AfterCheck, which carries the state down to
    ''' fourth-level nodes: checking a third-level node checks its children, and unchecking it
    ''' clears its subtree.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged

        Dim node_count As Integer = Me.TreeView1.Nodes.Count

        If node_count > 0 Then

            Me.TreeView1.BeginUpdate()

            Try


                For I = 1 To node_count


                    If Me.TreeView1.Nodes(I - 1) IsNot Nothing Then

                        Me.TreeView1.Nodes(I - 1).Checked = Me.CheckBox1.Checked

                        For j = 1 To Me.TreeView1.Nodes(I - 1).Nodes.Count

                            Me.TreeView1.Nodes(I - 1).Nodes(j - 1).Checked = Me.CheckBox1.Checked

                            For k = 1 To Me.TreeView1.Nodes(I - 1).Nodes(j - 1).Nodes.Count

                                Me.TreeView1.Nodes(I - 1).Nodes(j - 1).Nodes(k - 1).Checked = Me.CheckBox1.Checked

                            Next

                        Next

                    End If

                Next

            Catch ex As Exception

            End Try

            Me.TreeView1.EndUpdate()

        End If

    End Sub
End Class
