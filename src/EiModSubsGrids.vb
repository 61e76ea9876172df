''' <summary>
''' Mono's DataGridView matches its columns to the fields of its data only when it binds, so a grid
''' bound in the designer to a BindingSource that gets its data in Load shows every cell empty.
''' Called first in such a Load, this binds each grid of the form again whenever its BindingSource
''' is given a new list.
''' </summary>
Module EiModSubsGrids

    Friend Sub Rebind_Grids_On_New_List(ByVal p_parent As Control)
        For Each l_ctl As Control In p_parent.Controls
            Dim l_grid As DataGridView = TryCast(l_ctl, DataGridView)
            If l_grid IsNot Nothing AndAlso TypeOf l_grid.DataSource Is BindingSource Then
                Dim l_bs As BindingSource = CType(l_grid.DataSource, BindingSource)
                AddHandler l_bs.ListChanged, Sub(s As Object, e As System.ComponentModel.ListChangedEventArgs)
                                                 If e.ListChangedType = System.ComponentModel.ListChangedType.PropertyDescriptorChanged AndAlso l_grid.DataSource Is l_bs Then
                                                     l_grid.DataSource = Nothing : l_grid.DataSource = l_bs
                                                 End If
                                             End Sub
            End If
            Rebind_Grids_On_New_List(l_ctl)
        Next
    End Sub

End Module
