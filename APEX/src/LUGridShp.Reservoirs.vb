' Builds and fills the reservoir parameter table "res" in the output personal geodatabase, then
' hands its contents to two file writers. SetupResData defines a 94-field schema and creates the
' table. It then reads the MonitoringPoint feature class for points whose TYPE is 'R' and reduces
' them to one entry per distinct SUBBASIN value. Each subbasin gets one row of fixed default
' values, all written inside a single edit operation. After the edits are saved, the same database
' file is reread through OLE DB, so PrintResFile and PrintLwqFile work from one in-memory
' DataTable. The Field_2 positions in the schema and the .Value indexes in the row loop must stay
' in step.
Imports ESRI.ArcGIS.Catalog
Imports ESRI.ArcGIS.Carto
Imports ESRI.ArcGIS.Geodatabase
Imports ESRI.ArcGIS.Framework
Imports ESRI.ArcGIS.ArcMapUI
Imports ESRI.ArcGIS.esriSystem
Imports ESRI.ArcGIS.Geometry
Imports ESRI.ArcGIS.Geoprocessor
Imports ESRI.ArcGIS.DataSourcesGDB
Imports ESRI.ArcGIS.DataSourcesFile
Imports ESRI.ArcGIS.CatalogUI
Imports ESRI.ArcGIS.DataManagementTools
Imports ESRI.ArcGIS.ConversionTools
Imports System.Runtime.InteropServices


Partial Module LUGridShp

    ''' <summary>
    ''' Runs as one straight pass: schema, table creation, reservoir lookup, row inserts, then
    ''' reread and print. It needs m_wsnOutGDB to name a personal geodatabase that already holds
    ''' MonitoringPoint with TYPE and SUBBASIN fields, and m_pApp to be set for the status bar. The
    ''' res table is created before any reservoir is looked up. So when no point has TYPE 'R', the
    ''' sub returns leaving an empty res table, and neither PrintResFile nor PrintLwqFile is called.
    ''' </summary>
    Sub SetupResData()
        '****Purpose:***********************************************************************************'
        '**                                                                                        **'
        '**  This subroutine populates the res table in the output gdb with a row (record) for each resevoir.**'
        '**  This table is used by the Create Input Files                                          **'
        '**                                                                                        **'
        '**                                                                                        **'
        '****************************************************************************************************'

        Dim resFields As IFields
        ' Editable view of the same Fields object as resFields. FieldCount_2 and Field_2 are
        ' reachable only through IFieldsEdit, while resFields is the object later passed to
        ' CreatePGDBTable.
        Dim resFieldsEdit As IFieldsEdit
        ' Receives a brand-new Field at the start of each field block, and that Field is then
        ' stored into its numbered slot.
        Dim resField As IField
        ' IFieldEdit view of the Field held in resField, used to set the write-only Name_2,
        ' AliasName_2, Type_2, Length_2, Precision_2 and Scale_2 properties.
        Dim resFieldEdit As IFieldEdit
        ' Opened once from the Access workspace factory and used three ways: as the target of
        ' CreatePGDBTable, to open MonitoringPoint, and, cast to IWorkspaceEdit, to run the edit
        ' session that stores the new rows.
        Dim pWS As IFeatureWorkspace
        ' Factory for personal geodatabases stored as Access .mdb files; the same m_wsnOutGDB path
        ' is opened again at the end through the Jet OLE DB provider.
        Dim pWSF As IWorkspaceFactory
        ' The newly created res table. Every row made in the subbasin loop is created here, and
        ' its column positions are the Field_2 indexes set above.
        Dim pResToBuild As ITable
        ' Despite its name this holds no SQL. It carries each field's name, which is written to
        ' both Name_2 and AliasName_2, so every alias equals its field name.
        Dim strSQL As String

        ' From here on, any runtime error jumps to ErrorHandler, which reports the sub name and
        ' the Erl value; the sub then ends without running the remaining steps.
        On Error GoTo ErrorHandler

        'Define fields for res table
        'Create Fields Collection and define the OID primary key
595:    resFields = New Fields
598:    resFieldsEdit = resFields
599:    resFieldsEdit.FieldCount_2 = 94


608:    strSQL = "OID"
609:    resField = New Field
610:    resFieldEdit = resField
611:    With resFieldEdit
612:        .AliasName_2 = strSQL
613:        .Name_2 = strSQL
614:        .Type_2 = esriFieldType.esriFieldTypeOID
615:    End With
616:    resFieldsEdit.Field_2(0) = resField

618:    strSQL = "SUBBASIN"
619:    resField = New Field
620:    resFieldEdit = resField
621:    With resFieldEdit
622:        .Length_2 = 11
623:        .Precision_2 = 11
624:        .Scale_2 = 0
625:        .AliasName_2 = strSQL
626:        .Name_2 = strSQL
627:        .Type_2 = esriFieldType.esriFieldTypeDouble
628:    End With
629:    resFieldsEdit.Field_2(1) = resField

631:    strSQL = "MORES"
632:    resField = New Field
633:    resFieldEdit = resField
634:    With resFieldEdit
635:        .Length_2 = 6
636:        .Precision_2 = 6
637:        .Scale_2 = 0
638:        .AliasName_2 = strSQL
639:        .Name_2 = strSQL
640:        .Type_2 = esriFieldType.esriFieldTypeInteger
641:    End With
642:    resFieldsEdit.Field_2(2) = resField

644:    strSQL = "IYRES"
645:    resField = New Field
646:    resFieldEdit = resField
647:    With resFieldEdit
648:        .Length_2 = 6
649:        .Precision_2 = 6
650:        .Scale_2 = 0
651:        .AliasName_2 = strSQL
652:        .Name_2 = strSQL
653:        .Type_2 = esriFieldType.esriFieldTypeInteger
654:    End With
655:    resFieldsEdit.Field_2(3) = resField

657:    strSQL = "RES_ESA"
658:    resField = New Field
659:    resFieldEdit = resField
660:    With resFieldEdit
661:        .Length_2 = 8
662:        .Precision_2 = 7
663:        .Scale_2 = 1
664:        .AliasName_2 = strSQL
665:        .Name_2 = strSQL
666:        .Type_2 = esriFieldType.esriFieldTypeSingle
667:    End With
668:    resFieldsEdit.Field_2(4) = resField

670:    strSQL = "RES_EVOL"
671:    resField = New Field
672:    resFieldEdit = resField
673:    With resFieldEdit
674:        .Length_2 = 8
675:        .Precision_2 = 7
676:        .Scale_2 = 1
677:        .AliasName_2 = strSQL
678:        .Name_2 = strSQL
679:        .Type_2 = esriFieldType.esriFieldTypeSingle
680:    End With
681:    resFieldsEdit.Field_2(5) = resField

683:    strSQL = "RES_PSA"
684:    resField = New Field
685:    resFieldEdit = resField
686:    With resFieldEdit
687:        .Length_2 = 8
688:        .Precision_2 = 7
689:        .Scale_2 = 1
690:        .AliasName_2 = strSQL
691:        .Name_2 = strSQL
692:        .Type_2 = esriFieldType.esriFieldTypeSingle
693:    End With
694:    resFieldsEdit.Field_2(6) = resField

696:    strSQL = "RES_PVOL"
697:    resField = New Field
698:    resFieldEdit = resField
699:    With resFieldEdit
700:        .Length_2 = 8
701:        .Precision_2 = 7
702:        .Scale_2 = 1
703:        .AliasName_2 = strSQL
704:        .Name_2 = strSQL
705:        .Type_2 = esriFieldType.esriFieldTypeSingle
706:    End With
707:    resFieldsEdit.Field_2(7) = resField

709:    strSQL = "RES_VOL"
710:    resField = New Field
711:    resFieldEdit = resField
712:    With resFieldEdit
713:        .Length_2 = 8
714:        .Precision_2 = 7
715:        .Scale_2 = 1
716:        .AliasName_2 = strSQL
717:        .Name_2 = strSQL
718:        .Type_2 = esriFieldType.esriFieldTypeSingle
719:    End With
720:    resFieldsEdit.Field_2(8) = resField

722:    strSQL = "RES_SED"
723:    resField = New Field
724:    resFieldEdit = resField
725:    With resFieldEdit
726:        .Length_2 = 8
727:        .Precision_2 = 7
728:        .Scale_2 = 1
729:        .AliasName_2 = strSQL
730:        .Name_2 = strSQL
731:        .Type_2 = esriFieldType.esriFieldTypeSingle
732:    End With
733:    resFieldsEdit.Field_2(9) = resField

735:    strSQL = "RES_NSED"
736:    resField = New Field
737:    resFieldEdit = resField
738:    With resFieldEdit
739:        .Length_2 = 8
740:        .Precision_2 = 7
741:        .Scale_2 = 1
742:        .AliasName_2 = strSQL
743:        .Name_2 = strSQL
744:        .Type_2 = esriFieldType.esriFieldTypeSingle
745:    End With
746:    resFieldsEdit.Field_2(10) = resField

748:    strSQL = "RES_K"
749:    resField = New Field
750:    resFieldEdit = resField
751:    With resFieldEdit
752:        .Length_2 = 8
753:        .Precision_2 = 7
754:        .Scale_2 = 2
755:        .AliasName_2 = strSQL
756:        .Name_2 = strSQL
757:        .Type_2 = esriFieldType.esriFieldTypeSingle
758:    End With
759:    resFieldsEdit.Field_2(11) = resField

761:    strSQL = "IRESCO"
762:    resField = New Field
763:    resFieldEdit = resField
764:    With resFieldEdit
765:        .Length_2 = 6
766:        .Precision_2 = 6
767:        .Scale_2 = 0
768:        .AliasName_2 = strSQL
769:        .Name_2 = strSQL
770:        .Type_2 = esriFieldType.esriFieldTypeInteger
771:    End With
772:    resFieldsEdit.Field_2(12) = resField

774:    strSQL = "OFLOWMX1"
775:    resField = New Field
776:    resFieldEdit = resField
777:    With resFieldEdit
778:        .Length_2 = 10
779:        .Precision_2 = 9
780:        .Scale_2 = 1
781:        .AliasName_2 = strSQL
782:        .Name_2 = strSQL
783:        .Type_2 = esriFieldType.esriFieldTypeDouble
784:    End With
785:    resFieldsEdit.Field_2(13) = resField

787:    strSQL = "OFLOWMX2"
788:    resField = New Field
789:    resFieldEdit = resField
790:    With resFieldEdit
791:        .Length_2 = 10
792:        .Precision_2 = 9
793:        .Scale_2 = 1
794:        .AliasName_2 = strSQL
795:        .Name_2 = strSQL
796:        .Type_2 = esriFieldType.esriFieldTypeDouble
797:    End With
798:    resFieldsEdit.Field_2(14) = resField

800:    strSQL = "OFLOWMX3"
801:    resField = New Field
802:    resFieldEdit = resField
803:    With resFieldEdit
804:        .Length_2 = 10
805:        .Precision_2 = 9
806:        .Scale_2 = 1
807:        .AliasName_2 = strSQL
808:        .Name_2 = strSQL
809:        .Type_2 = esriFieldType.esriFieldTypeDouble
810:    End With
811:    resFieldsEdit.Field_2(15) = resField

813:    strSQL = "OFLOWMX4"
814:    resField = New Field
815:    resFieldEdit = resField
816:    With resFieldEdit
817:        .Length_2 = 10
818:        .Precision_2 = 9
819:        .Scale_2 = 1
820:        .AliasName_2 = strSQL
821:        .Name_2 = strSQL
822:        .Type_2 = esriFieldType.esriFieldTypeDouble
823:    End With
824:    resFieldsEdit.Field_2(16) = resField

826:    strSQL = "OFLOWMX5"
827:    resField = New Field
828:    resFieldEdit = resField
829:    With resFieldEdit
830:        .Length_2 = 10
831:        .Precision_2 = 9
832:        .Scale_2 = 1
833:        .AliasName_2 = strSQL
834:        .Name_2 = strSQL
835:        .Type_2 = esriFieldType.esriFieldTypeDouble
836:    End With
837:    resFieldsEdit.Field_2(17) = resField

839:    strSQL = "OFLOWMX6"
840:    resField = New Field
841:    resFieldEdit = resField
842:    With resFieldEdit
843:        .Length_2 = 10
844:        .Precision_2 = 9
845:        .Scale_2 = 1
846:        .AliasName_2 = strSQL
847:        .Name_2 = strSQL
848:        .Type_2 = esriFieldType.esriFieldTypeDouble
849:    End With
850:    resFieldsEdit.Field_2(18) = resField

852:    strSQL = "OFLOWMX7"
853:    resField = New Field
854:    resFieldEdit = resField
855:    With resFieldEdit
856:        .Length_2 = 10
857:        .Precision_2 = 9
858:        .Scale_2 = 1
859:        .AliasName_2 = strSQL
860:        .Name_2 = strSQL
861:        .Type_2 = esriFieldType.esriFieldTypeDouble
862:    End With
863:    resFieldsEdit.Field_2(19) = resField

865:    strSQL = "OFLOWMX8"
866:    resField = New Field
867:    resFieldEdit = resField
868:    With resFieldEdit
869:        .Length_2 = 10
870:        .Precision_2 = 9
871:        .Scale_2 = 1
872:        .AliasName_2 = strSQL
873:        .Name_2 = strSQL
874:        .Type_2 = esriFieldType.esriFieldTypeDouble
875:    End With
876:    resFieldsEdit.Field_2(20) = resField

878:    strSQL = "OFLOWMX9"
879:    resField = New Field
880:    resFieldEdit = resField
881:    With resFieldEdit
882:        .Length_2 = 10
883:        .Precision_2 = 9
884:        .Scale_2 = 1
885:        .AliasName_2 = strSQL
886:        .Name_2 = strSQL
887:        .Type_2 = esriFieldType.esriFieldTypeDouble
888:    End With
889:    resFieldsEdit.Field_2(21) = resField

891:    strSQL = "OFLOWMX10"
892:    resField = New Field
893:    resFieldEdit = resField
894:    With resFieldEdit
895:        .Length_2 = 10
896:        .Precision_2 = 9
897:        .Scale_2 = 1
898:        .AliasName_2 = strSQL
899:        .Name_2 = strSQL
900:        .Type_2 = esriFieldType.esriFieldTypeDouble
901:    End With
902:    resFieldsEdit.Field_2(22) = resField

904:    strSQL = "OFLOWMX11"
905:    resField = New Field
906:    resFieldEdit = resField
907:    With resFieldEdit
908:        .Length_2 = 10
909:        .Precision_2 = 9
910:        .Scale_2 = 1
911:        .AliasName_2 = strSQL
912:        .Name_2 = strSQL
913:        .Type_2 = esriFieldType.esriFieldTypeDouble
914:    End With
915:    resFieldsEdit.Field_2(23) = resField

917:    strSQL = "OFLOWMX12"
918:    resField = New Field
919:    resFieldEdit = resField
920:    With resFieldEdit
921:        .Length_2 = 10
922:        .Precision_2 = 9
923:        .Scale_2 = 1
924:        .AliasName_2 = strSQL
925:        .Name_2 = strSQL
926:        .Type_2 = esriFieldType.esriFieldTypeDouble
927:    End With
928:    resFieldsEdit.Field_2(24) = resField

930:    strSQL = "OFLOWMN1"
931:    resField = New Field
932:    resFieldEdit = resField
933:    With resFieldEdit
934:        .Length_2 = 10
935:        .Precision_2 = 9
936:        .Scale_2 = 1
937:        .AliasName_2 = strSQL
938:        .Name_2 = strSQL
939:        .Type_2 = esriFieldType.esriFieldTypeDouble
940:    End With
941:    resFieldsEdit.Field_2(25) = resField

943:    strSQL = "OFLOWMN2"
944:    resField = New Field
945:    resFieldEdit = resField
946:    With resFieldEdit
947:        .Length_2 = 10
948:        .Precision_2 = 9
949:        .Scale_2 = 1
950:        .AliasName_2 = strSQL
951:        .Name_2 = strSQL
952:        .Type_2 = esriFieldType.esriFieldTypeDouble
953:    End With
954:    resFieldsEdit.Field_2(26) = resField

956:    strSQL = "OFLOWMN3"
957:    resField = New Field
958:    resFieldEdit = resField
959:    With resFieldEdit
960:        .Length_2 = 10
961:        .Precision_2 = 9
962:        .Scale_2 = 1
963:        .AliasName_2 = strSQL
964:        .Name_2 = strSQL
965:        .Type_2 = esriFieldType.esriFieldTypeDouble
966:    End With
967:    resFieldsEdit.Field_2(27) = resField

969:    strSQL = "OFLOWMN4"
970:    resField = New Field
971:    resFieldEdit = resField
972:    With resFieldEdit
973:        .Length_2 = 10
974:        .Precision_2 = 9
975:        .Scale_2 = 1
976:        .AliasName_2 = strSQL
977:        .Name_2 = strSQL
978:        .Type_2 = esriFieldType.esriFieldTypeDouble
979:    End With
980:    resFieldsEdit.Field_2(28) = resField

982:    strSQL = "OFLOWMN5"
983:    resField = New Field
984:    resFieldEdit = resField
985:    With resFieldEdit
986:        .Length_2 = 10
987:        .Precision_2 = 9
988:        .Scale_2 = 1
989:        .AliasName_2 = strSQL
990:        .Name_2 = strSQL
991:        .Type_2 = esriFieldType.esriFieldTypeDouble
992:    End With
993:    resFieldsEdit.Field_2(29) = resField

995:    strSQL = "OFLOWMN6"
996:    resField = New Field
997:    resFieldEdit = resField
998:    With resFieldEdit
999:        .Length_2 = 10
1000:       .Precision_2 = 9
1001:       .Scale_2 = 1
1002:       .AliasName_2 = strSQL
1003:       .Name_2 = strSQL
1004:       .Type_2 = esriFieldType.esriFieldTypeDouble
1005:   End With
1006:   resFieldsEdit.Field_2(30) = resField

1008:   strSQL = "OFLOWMN7"
1009:   resField = New Field
1010:   resFieldEdit = resField
1011:   With resFieldEdit
1012:       .Length_2 = 10
1013:       .Precision_2 = 9
1014:       .Scale_2 = 1
1015:       .AliasName_2 = strSQL
1016:       .Name_2 = strSQL
1017:       .Type_2 = esriFieldType.esriFieldTypeDouble
1018:   End With
1019:   resFieldsEdit.Field_2(31) = resField

1021:   strSQL = "OFLOWMN8"
1022:   resField = New Field
1023:   resFieldEdit = resField
1024:   With resFieldEdit
1025:       .Length_2 = 10
1026:       .Precision_2 = 9
1027:       .Scale_2 = 1
1028:       .AliasName_2 = strSQL
1029:       .Name_2 = strSQL
1030:       .Type_2 = esriFieldType.esriFieldTypeDouble
1031:   End With
1032:   resFieldsEdit.Field_2(32) = resField

1034:   strSQL = "OFLOWMN9"
1035:   resField = New Field
1036:   resFieldEdit = resField
1037:   With resFieldEdit
1038:       .Length_2 = 10
1039:       .Precision_2 = 9
1040:       .Scale_2 = 1
1041:       .AliasName_2 = strSQL
1042:       .Name_2 = strSQL
1043:       .Type_2 = esriFieldType.esriFieldTypeDouble
1044:   End With
1045:   resFieldsEdit.Field_2(33) = resField

1047:   strSQL = "OFLOWMN10"
1048:   resField = New Field
1049:   resFieldEdit = resField
1050:   With resFieldEdit
1051:       .Length_2 = 10
1052:       .Precision_2 = 9
1053:       .Scale_2 = 1
1054:       .AliasName_2 = strSQL
1055:       .Name_2 = strSQL
1056:       .Type_2 = esriFieldType.esriFieldTypeDouble
1057:   End With
1058:   resFieldsEdit.Field_2(34) = resField

1060:   strSQL = "OFLOWMN11"
1061:   resField = New Field
1062:   resFieldEdit = resField
1063:   With resFieldEdit
1064:       .Length_2 = 10
1065:       .Precision_2 = 9
1066:       .Scale_2 = 1
1067:       .AliasName_2 = strSQL
1068:       .Name_2 = strSQL
1069:       .Type_2 = esriFieldType.esriFieldTypeDouble
1070:   End With
1071:   resFieldsEdit.Field_2(35) = resField

1073:   strSQL = "OFLOWMN12"
1074:   resField = New Field
1075:   resFieldEdit = resField
1076:   With resFieldEdit
1077:       .Length_2 = 10
1078:       .Precision_2 = 9
1079:       .Scale_2 = 1
1080:       .AliasName_2 = strSQL
1081:       .Name_2 = strSQL
1082:       .Type_2 = esriFieldType.esriFieldTypeDouble
1083:   End With
1084:   resFieldsEdit.Field_2(36) = resField

1086:   strSQL = "RES_RR"
1087:   resField = New Field
1088:   resFieldEdit = resField
1089:   With resFieldEdit
1090:       .Length_2 = 8
1091:       .Precision_2 = 7
1092:       .Scale_2 = 1
1093:       .AliasName_2 = strSQL
1094:       .Name_2 = strSQL
1095:       .Type_2 = esriFieldType.esriFieldTypeSingle
1096:   End With
1097:   resFieldsEdit.Field_2(37) = resField

1099:   strSQL = "RESMONO"
1100:   resField = New Field
1101:   resFieldEdit = resField
1102:   With resFieldEdit
1103:       .Length_2 = 254
1104:       .Precision_2 = 0
1105:       .Scale_2 = 0
1106:       .AliasName_2 = strSQL
1107:       .Name_2 = strSQL
1108:       .Type_2 = esriFieldType.esriFieldTypeString
1109:   End With
1110:   resFieldsEdit.Field_2(38) = resField

1112:   strSQL = "IFLOOD1R"
1113:   resField = New Field
1114:   resFieldEdit = resField
1115:   With resFieldEdit
1116:       .Length_2 = 6
1117:       .Precision_2 = 6
1118:       .Scale_2 = 0
1119:       .AliasName_2 = strSQL
1120:       .Name_2 = strSQL
1121:       .Type_2 = esriFieldType.esriFieldTypeInteger
1122:   End With
1123:   resFieldsEdit.Field_2(39) = resField

1125:   strSQL = "IFLOOD2R"
1126:   resField = New Field
1127:   resFieldEdit = resField
1128:   With resFieldEdit
1129:       .Length_2 = 6
1130:       .Precision_2 = 6
1131:       .Scale_2 = 0
1132:       .AliasName_2 = strSQL
1133:       .Name_2 = strSQL
1134:       .Type_2 = esriFieldType.esriFieldTypeInteger
1135:   End With
1136:   resFieldsEdit.Field_2(40) = resField

1138:   strSQL = "NDTARGR"
1139:   resField = New Field
1140:   resFieldEdit = resField
1141:   With resFieldEdit
1142:       .Length_2 = 6
1143:       .Precision_2 = 6
1144:       .Scale_2 = 0
1145:       .AliasName_2 = strSQL
1146:       .Name_2 = strSQL
1147:       .Type_2 = esriFieldType.esriFieldTypeInteger
1148:   End With
1149:   resFieldsEdit.Field_2(41) = resField

1151:   strSQL = "STARG1"
1152:   resField = New Field
1153:   resFieldEdit = resField
1154:   With resFieldEdit
1155:       .Length_2 = 10
1156:       .Precision_2 = 9
1157:       .Scale_2 = 1
1158:       .AliasName_2 = strSQL
1159:       .Name_2 = strSQL
1160:       .Type_2 = esriFieldType.esriFieldTypeDouble
1161:   End With
1162:   resFieldsEdit.Field_2(42) = resField

1164:   strSQL = "STARG2"
1165:   resField = New Field
1166:   resFieldEdit = resField
1167:   With resFieldEdit
1168:       .Length_2 = 10
1169:       .Precision_2 = 9
1170:       .Scale_2 = 1
1171:       .AliasName_2 = strSQL
1172:       .Name_2 = strSQL
1173:       .Type_2 = esriFieldType.esriFieldTypeDouble
1174:   End With
1175:   resFieldsEdit.Field_2(43) = resField

1177:   strSQL = "STARG3"
1178:   resField = New Field
1179:   resFieldEdit = resField
1180:   With resFieldEdit
1181:       .Length_2 = 10
1182:       .Precision_2 = 9
1183:       .Scale_2 = 1
1184:       .AliasName_2 = strSQL
1185:       .Name_2 = strSQL
1186:       .Type_2 = esriFieldType.esriFieldTypeDouble
1187:   End With
1188:   resFieldsEdit.Field_2(44) = resField

1190:   strSQL = "STARG4"
1191:   resField = New Field
1192:   resFieldEdit = resField
1193:   With resFieldEdit
1194:       .Length_2 = 10
1195:       .Precision_2 = 9
1196:       .Scale_2 = 1
1197:       .AliasName_2 = strSQL
1198:       .Name_2 = strSQL
1199:       .Type_2 = esriFieldType.esriFieldTypeDouble
1200:   End With
1201:   resFieldsEdit.Field_2(45) = resField

1203:   strSQL = "STARG5"
1204:   resField = New Field
1205:   resFieldEdit = resField
1206:   With resFieldEdit
1207:       .Length_2 = 10
1208:       .Precision_2 = 9
1209:       .Scale_2 = 1
1210:       .AliasName_2 = strSQL
1211:       .Name_2 = strSQL
1212:       .Type_2 = esriFieldType.esriFieldTypeDouble
1213:   End With
1214:   resFieldsEdit.Field_2(46) = resField

1216:   strSQL = "STARG6"
1217:   resField = New Field
1218:   resFieldEdit = resField
1219:   With resFieldEdit
1220:       .Length_2 = 10
1221:       .Precision_2 = 9
1222:       .Scale_2 = 1
1223:       .AliasName_2 = strSQL
1224:       .Name_2 = strSQL
1225:       .Type_2 = esriFieldType.esriFieldTypeDouble
1226:   End With
1227:   resFieldsEdit.Field_2(47) = resField

1229:   strSQL = "STARG7"
1230:   resField = New Field
1231:   resFieldEdit = resField
1232:   With resFieldEdit
1233:       .Length_2 = 10
1234:       .Precision_2 = 9
1235:       .Scale_2 = 1
1236:       .AliasName_2 = strSQL
1237:       .Name_2 = strSQL
1238:       .Type_2 = esriFieldType.esriFieldTypeDouble
1239:   End With
1240:   resFieldsEdit.Field_2(48) = resField

1242:   strSQL = "STARG8"
1243:   resField = New Field
1244:   resFieldEdit = resField
1245:   With resFieldEdit
1246:       .Length_2 = 10
1247:       .Precision_2 = 9
1248:       .Scale_2 = 1
1249:       .AliasName_2 = strSQL
1250:       .Name_2 = strSQL
1251:       .Type_2 = esriFieldType.esriFieldTypeDouble
1252:   End With
1253:   resFieldsEdit.Field_2(49) = resField

1255:   strSQL = "STARG9"
1256:   resField = New Field
1257:   resFieldEdit = resField
1258:   With resFieldEdit
1259:       .Length_2 = 10
1260:       .Precision_2 = 9
1261:       .Scale_2 = 1
1262:       .AliasName_2 = strSQL
1263:       .Name_2 = strSQL
1264:       .Type_2 = esriFieldType.esriFieldTypeDouble
1265:   End With
1266:   resFieldsEdit.Field_2(50) = resField

1268:   strSQL = "STARG10"
1269:   resField = New Field
1270:   resFieldEdit = resField
1271:   With resFieldEdit
1272:       .Length_2 = 10
1273:       .Precision_2 = 9
1274:       .Scale_2 = 1
1275:       .AliasName_2 = strSQL
1276:       .Name_2 = strSQL
1277:       .Type_2 = esriFieldType.esriFieldTypeDouble
1278:   End With
1279:   resFieldsEdit.Field_2(51) = resField

1281:   strSQL = "STARG11"
1282:   resField = New Field
1283:   resFieldEdit = resField
1284:   With resFieldEdit
1285:       .Length_2 = 10
1286:       .Precision_2 = 9
1287:       .Scale_2 = 1
1288:       .AliasName_2 = strSQL
1289:       .Name_2 = strSQL
1290:       .Type_2 = esriFieldType.esriFieldTypeDouble
1291:   End With
1292:   resFieldsEdit.Field_2(52) = resField

1294:   strSQL = "STARG12"
1295:   resField = New Field
1296:   resFieldEdit = resField
1297:   With resFieldEdit
1298:       .Length_2 = 10
1299:       .Precision_2 = 9
1300:       .Scale_2 = 1
1301:       .AliasName_2 = strSQL
1302:       .Name_2 = strSQL
1303:       .Type_2 = esriFieldType.esriFieldTypeDouble
1304:   End With
1305:   resFieldsEdit.Field_2(53) = resField

1307:   strSQL = "RESDAYO"
1308:   resField = New Field
1309:   resFieldEdit = resField
1310:   With resFieldEdit
1311:       .Length_2 = 254
1312:       .Precision_2 = 0
1313:       .Scale_2 = 0
1314:       .AliasName_2 = strSQL
1315:       .Name_2 = strSQL
1316:       .Type_2 = esriFieldType.esriFieldTypeString
1317:   End With
1318:   resFieldsEdit.Field_2(54) = resField

1320:   strSQL = "WURESN1"
1321:   resField = New Field
1322:   resFieldEdit = resField
1323:   With resFieldEdit
1324:       .Length_2 = 10
1325:       .Precision_2 = 9
1326:       .Scale_2 = 1
1327:       .AliasName_2 = strSQL
1328:       .Name_2 = strSQL
1329:       .Type_2 = esriFieldType.esriFieldTypeDouble
1330:   End With
1331:   resFieldsEdit.Field_2(55) = resField

1333:   strSQL = "WURESN2"
1334:   resField = New Field
1335:   resFieldEdit = resField
1336:   With resFieldEdit
1337:       .Length_2 = 10
1338:       .Precision_2 = 9
1339:       .Scale_2 = 1
1340:       .AliasName_2 = strSQL
1341:       .Name_2 = strSQL
1342:       .Type_2 = esriFieldType.esriFieldTypeDouble
1343:   End With
1344:   resFieldsEdit.Field_2(56) = resField

1346:   strSQL = "WURESN3"
1347:   resField = New Field
1348:   resFieldEdit = resField
1349:   With resFieldEdit
1350:       .Length_2 = 10
1351:       .Precision_2 = 9
1352:       .Scale_2 = 1
1353:       .AliasName_2 = strSQL
1354:       .Name_2 = strSQL
1355:       .Type_2 = esriFieldType.esriFieldTypeDouble
1356:   End With
1357:   resFieldsEdit.Field_2(57) = resField

1359:   strSQL = "WURESN4"
1360:   resField = New Field
1361:   resFieldEdit = resField
1362:   With resFieldEdit
1363:       .Length_2 = 10
1364:       .Precision_2 = 9
1365:       .Scale_2 = 1
1366:       .AliasName_2 = strSQL
1367:       .Name_2 = strSQL
1368:       .Type_2 = esriFieldType.esriFieldTypeDouble
1369:   End With
1370:   resFieldsEdit.Field_2(58) = resField

1372:   strSQL = "WURESN5"
1373:   resField = New Field
1374:   resFieldEdit = resField
1375:   With resFieldEdit
1376:       .Length_2 = 10
1377:       .Precision_2 = 9
1378:       .Scale_2 = 1
1379:       .AliasName_2 = strSQL
1380:       .Name_2 = strSQL
1381:       .Type_2 = esriFieldType.esriFieldTypeDouble
1382:   End With
1383:   resFieldsEdit.Field_2(59) = resField

1385:   strSQL = "WURESN6"
1386:   resField = New Field
1387:   resFieldEdit = resField
1388:   With resFieldEdit
1389:       .Length_2 = 10
1390:       .Precision_2 = 9
1391:       .Scale_2 = 1
1392:       .AliasName_2 = strSQL
1393:       .Name_2 = strSQL
1394:       .Type_2 = esriFieldType.esriFieldTypeDouble
1395:   End With
1396:   resFieldsEdit.Field_2(60) = resField

1398:   strSQL = "WURESN7"
1399:   resField = New Field
1400:   resFieldEdit = resField
1401:   With resFieldEdit
1402:       .Length_2 = 10
1403:       .Precision_2 = 9
1404:       .Scale_2 = 1
1405:       .AliasName_2 = strSQL
1406:       .Name_2 = strSQL
1407:       .Type_2 = esriFieldType.esriFieldTypeDouble
1408:   End With
1409:   resFieldsEdit.Field_2(61) = resField

1411:   strSQL = "WURESN8"
1412:   resField = New Field
1413:   resFieldEdit = resField
1414:   With resFieldEdit
1415:       .Length_2 = 10
1416:       .Precision_2 = 9
1417:       .Scale_2 = 1
1418:       .AliasName_2 = strSQL
1419:       .Name_2 = strSQL
1420:       .Type_2 = esriFieldType.esriFieldTypeDouble
1421:   End With
1422:   resFieldsEdit.Field_2(62) = resField

1424:   strSQL = "WURESN9"
1425:   resField = New Field
1426:   resFieldEdit = resField
1427:   With resFieldEdit
1428:       .Length_2 = 10
1429:       .Precision_2 = 9
1430:       .Scale_2 = 1
1431:       .AliasName_2 = strSQL
1432:       .Name_2 = strSQL
1433:       .Type_2 = esriFieldType.esriFieldTypeDouble
1434:   End With
1435:   resFieldsEdit.Field_2(63) = resField

1437:   strSQL = "WURESN10"
1438:   resField = New Field
1439:   resFieldEdit = resField
1440:   With resFieldEdit
1441:       .Length_2 = 10
1442:       .Precision_2 = 9
1443:       .Scale_2 = 1
1444:       .AliasName_2 = strSQL
1445:       .Name_2 = strSQL
1446:       .Type_2 = esriFieldType.esriFieldTypeDouble
1447:   End With
1448:   resFieldsEdit.Field_2(64) = resField

1450:   strSQL = "WURESN11"
1451:   resField = New Field
1452:   resFieldEdit = resField
1453:   With resFieldEdit
1454:       .Length_2 = 10
1455:       .Precision_2 = 9
1456:       .Scale_2 = 1
1457:       .AliasName_2 = strSQL
1458:       .Name_2 = strSQL
1459:       .Type_2 = esriFieldType.esriFieldTypeDouble
1460:   End With
1461:   resFieldsEdit.Field_2(65) = resField

1463:   strSQL = "WURESN12"
1464:   resField = New Field
1465:   resFieldEdit = resField
1466:   With resFieldEdit
1467:       .Length_2 = 10
1468:       .Precision_2 = 9
1469:       .Scale_2 = 1
1470:       .AliasName_2 = strSQL
1471:       .Name_2 = strSQL
1472:       .Type_2 = esriFieldType.esriFieldTypeDouble
1473:   End With
1474:   resFieldsEdit.Field_2(66) = resField

1476:   strSQL = "WURTNF"
1477:   resField = New Field
1478:   resFieldEdit = resField
1479:   With resFieldEdit
1480:       .Length_2 = 8
1481:       .Precision_2 = 7
1482:       .Scale_2 = 3
1483:       .AliasName_2 = strSQL
1484:       .Name_2 = strSQL
1485:       .Type_2 = esriFieldType.esriFieldTypeSingle
1486:   End With
1487:   resFieldsEdit.Field_2(67) = resField

1489:   strSQL = "IRES1"
1490:   resField = New Field
1491:   resFieldEdit = resField
1492:   With resFieldEdit
1493:       .Length_2 = 6
1494:       .Precision_2 = 6
1495:       .Scale_2 = 0
1496:       .AliasName_2 = strSQL
1497:       .Name_2 = strSQL
1498:       .Type_2 = esriFieldType.esriFieldTypeInteger
1499:   End With
1500:   resFieldsEdit.Field_2(68) = resField

1502:   strSQL = "IRES2"
1503:   resField = New Field
1504:   resFieldEdit = resField
1505:   With resFieldEdit
1506:       .Length_2 = 6
1507:       .Precision_2 = 6
1508:       .Scale_2 = 0
1509:       .AliasName_2 = strSQL
1510:       .Name_2 = strSQL
1511:       .Type_2 = esriFieldType.esriFieldTypeInteger
1512:   End With
1513:   resFieldsEdit.Field_2(69) = resField

1515:   strSQL = "PSETLR1"
1516:   resField = New Field
1517:   resFieldEdit = resField
1518:   With resFieldEdit
1519:       .Length_2 = 8
1520:       .Precision_2 = 7
1521:       .Scale_2 = 3
1522:       .AliasName_2 = strSQL
1523:       .Name_2 = strSQL
1524:       .Type_2 = esriFieldType.esriFieldTypeSingle
1525:   End With
1526:   resFieldsEdit.Field_2(70) = resField

1528:   strSQL = "PSETLR2"
1529:   resField = New Field
1530:   resFieldEdit = resField
1531:   With resFieldEdit
1532:       .Length_2 = 8
1533:       .Precision_2 = 7
1534:       .Scale_2 = 3
1535:       .AliasName_2 = strSQL
1536:       .Name_2 = strSQL
1537:       .Type_2 = esriFieldType.esriFieldTypeSingle
1538:   End With
1539:   resFieldsEdit.Field_2(71) = resField

1541:   strSQL = "NSETLR1"
1542:   resField = New Field
1543:   resFieldEdit = resField
1544:   With resFieldEdit
1545:       .Length_2 = 8
1546:       .Precision_2 = 7
1547:       .Scale_2 = 3
1548:       .AliasName_2 = strSQL
1549:       .Name_2 = strSQL
1550:       .Type_2 = esriFieldType.esriFieldTypeSingle
1551:   End With
1552:   resFieldsEdit.Field_2(72) = resField

1554:   strSQL = "NSETLR2"
1555:   resField = New Field
1556:   resFieldEdit = resField
1557:   With resFieldEdit
1558:       .Length_2 = 8
1559:       .Precision_2 = 7
1560:       .Scale_2 = 3
1561:       .AliasName_2 = strSQL
1562:       .Name_2 = strSQL
1563:       .Type_2 = esriFieldType.esriFieldTypeSingle
1564:   End With
1565:   resFieldsEdit.Field_2(73) = resField

1567:   strSQL = "CHLAR"
1568:   resField = New Field
1569:   resFieldEdit = resField
1570:   With resFieldEdit
1571:       .Length_2 = 8
1572:       .Precision_2 = 7
1573:       .Scale_2 = 3
1574:       .AliasName_2 = strSQL
1575:       .Name_2 = strSQL
1576:       .Type_2 = esriFieldType.esriFieldTypeSingle
1577:   End With
1578:   resFieldsEdit.Field_2(74) = resField

1580:   strSQL = "SECCIR"
1581:   resField = New Field
1582:   resFieldEdit = resField
1583:   With resFieldEdit
1584:       .Length_2 = 8
1585:       .Precision_2 = 7
1586:       .Scale_2 = 3
1587:       .AliasName_2 = strSQL
1588:       .Name_2 = strSQL
1589:       .Type_2 = esriFieldType.esriFieldTypeSingle
1590:   End With
1591:   resFieldsEdit.Field_2(75) = resField

1593:   strSQL = "RES_ORGP"
1594:   resField = New Field
1595:   resFieldEdit = resField
1596:   With resFieldEdit
1597:       .Length_2 = 8
1598:       .Precision_2 = 7
1599:       .Scale_2 = 3
1600:       .AliasName_2 = strSQL
1601:       .Name_2 = strSQL
1602:       .Type_2 = esriFieldType.esriFieldTypeSingle
1603:   End With
1604:   resFieldsEdit.Field_2(76) = resField

1606:   strSQL = "RES_SOLP"
1607:   resField = New Field
1608:   resFieldEdit = resField
1609:   With resFieldEdit
1610:       .Length_2 = 8
1611:       .Precision_2 = 7
1612:       .Scale_2 = 3
1613:       .AliasName_2 = strSQL
1614:       .Name_2 = strSQL
1615:       .Type_2 = esriFieldType.esriFieldTypeSingle
1616:   End With
1617:   resFieldsEdit.Field_2(77) = resField

1619:   strSQL = "RES_ORGN"
1620:   resField = New Field
1621:   resFieldEdit = resField
1622:   With resFieldEdit
1623:       .Length_2 = 8
1624:       .Precision_2 = 7
1625:       .Scale_2 = 3
1626:       .AliasName_2 = strSQL
1627:       .Name_2 = strSQL
1628:       .Type_2 = esriFieldType.esriFieldTypeSingle
1629:   End With
1630:   resFieldsEdit.Field_2(78) = resField

1632:   strSQL = "RES_NO3"
1633:   resField = New Field
1634:   resFieldEdit = resField
1635:   With resFieldEdit
1636:       .Length_2 = 8
1637:       .Precision_2 = 7
1638:       .Scale_2 = 3
1639:       .AliasName_2 = strSQL
1640:       .Name_2 = strSQL
1641:       .Type_2 = esriFieldType.esriFieldTypeSingle
1642:   End With
1643:   resFieldsEdit.Field_2(79) = resField

1645:   strSQL = "RES_NH3"
1646:   resField = New Field
1647:   resFieldEdit = resField
1648:   With resFieldEdit
1649:       .Length_2 = 8
1650:       .Precision_2 = 7
1651:       .Scale_2 = 3
1652:       .AliasName_2 = strSQL
1653:       .Name_2 = strSQL
1654:       .Type_2 = esriFieldType.esriFieldTypeSingle
1655:   End With
1656:   resFieldsEdit.Field_2(80) = resField

1658:   strSQL = "RES_NO2"
1659:   resField = New Field
1660:   resFieldEdit = resField
1661:   With resFieldEdit
1662:       .Length_2 = 8
1663:       .Precision_2 = 7
1664:       .Scale_2 = 3
1665:       .AliasName_2 = strSQL
1666:       .Name_2 = strSQL
1667:       .Type_2 = esriFieldType.esriFieldTypeSingle
1668:   End With
1669:   resFieldsEdit.Field_2(81) = resField

1671:   strSQL = "LKPST_CONC"
1672:   resField = New Field
1673:   resFieldEdit = resField
1674:   With resFieldEdit
1675:       .Length_2 = 8
1676:       .Precision_2 = 7
1677:       .Scale_2 = 3
1678:       .AliasName_2 = strSQL
1679:       .Name_2 = strSQL
1680:       .Type_2 = esriFieldType.esriFieldTypeSingle
1681:   End With
1682:   resFieldsEdit.Field_2(82) = resField

1684:   strSQL = "LKPST_REA"
1685:   resField = New Field
1686:   resFieldEdit = resField
1687:   With resFieldEdit
1688:       .Length_2 = 8
1689:       .Precision_2 = 7
1690:       .Scale_2 = 3
1691:       .AliasName_2 = strSQL
1692:       .Name_2 = strSQL
1693:       .Type_2 = esriFieldType.esriFieldTypeSingle
1694:   End With
1695:   resFieldsEdit.Field_2(83) = resField

1697:   strSQL = "LKPST_VOL"
1698:   resField = New Field
1699:   resFieldEdit = resField
1700:   With resFieldEdit
1701:       .Length_2 = 8
1702:       .Precision_2 = 7
1703:       .Scale_2 = 3
1704:       .AliasName_2 = strSQL
1705:       .Name_2 = strSQL
1706:       .Type_2 = esriFieldType.esriFieldTypeSingle
1707:   End With
1708:   resFieldsEdit.Field_2(84) = resField

1710:   strSQL = "LKPST_KOC"
1711:   resField = New Field
1712:   resFieldEdit = resField
1713:   With resFieldEdit
1714:       .Length_2 = 8
1715:       .Precision_2 = 7
1716:       .Scale_2 = 3
1717:       .AliasName_2 = strSQL
1718:       .Name_2 = strSQL
1719:       .Type_2 = esriFieldType.esriFieldTypeSingle
1720:   End With
1721:   resFieldsEdit.Field_2(85) = resField

1723:   strSQL = "LKPST_STL"
1724:   resField = New Field
1725:   resFieldEdit = resField
1726:   With resFieldEdit
1727:       .Length_2 = 8
1728:       .Precision_2 = 7
1729:       .Scale_2 = 3
1730:       .AliasName_2 = strSQL
1731:       .Name_2 = strSQL
1732:       .Type_2 = esriFieldType.esriFieldTypeSingle
1733:   End With
1734:   resFieldsEdit.Field_2(86) = resField

1736:   strSQL = "LKPST_RSP"
1737:   resField = New Field
1738:   resFieldEdit = resField
1739:   With resFieldEdit
1740:       .Length_2 = 8
1741:       .Precision_2 = 7
1742:       .Scale_2 = 3
1743:       .AliasName_2 = strSQL
1744:       .Name_2 = strSQL
1745:       .Type_2 = esriFieldType.esriFieldTypeSingle
1746:   End With
1747:   resFieldsEdit.Field_2(87) = resField

1749:   strSQL = "LKPST_MIX"
1750:   resField = New Field
1751:   resFieldEdit = resField
1752:   With resFieldEdit
1753:       .Length_2 = 8
1754:       .Precision_2 = 7
1755:       .Scale_2 = 3
1756:       .AliasName_2 = strSQL
1757:       .Name_2 = strSQL
1758:       .Type_2 = esriFieldType.esriFieldTypeSingle
1759:   End With
1760:   resFieldsEdit.Field_2(88) = resField

1762:   strSQL = "LKSPSTCONC"
1763:   resField = New Field
1764:   resFieldEdit = resField
1765:   With resFieldEdit
1766:       .Length_2 = 8
1767:       .Precision_2 = 7
1768:       .Scale_2 = 3
1769:       .AliasName_2 = strSQL
1770:       .Name_2 = strSQL
1771:       .Type_2 = esriFieldType.esriFieldTypeSingle
1772:   End With
1773:   resFieldsEdit.Field_2(89) = resField

1775:   strSQL = "LKSPST_REA"
1776:   resField = New Field
1777:   resFieldEdit = resField
1778:   With resFieldEdit
1779:       .Length_2 = 8
1780:       .Precision_2 = 7
1781:       .Scale_2 = 3
1782:       .AliasName_2 = strSQL
1783:       .Name_2 = strSQL
1784:       .Type_2 = esriFieldType.esriFieldTypeSingle
1785:   End With
1786:   resFieldsEdit.Field_2(90) = resField

1788:   strSQL = "LKSPST_BRY"
1789:   resField = New Field
1790:   resFieldEdit = resField
1791:   With resFieldEdit
1792:       .Length_2 = 8
1793:       .Precision_2 = 7
1794:       .Scale_2 = 3
1795:       .AliasName_2 = strSQL
1796:       .Name_2 = strSQL
1797:       .Type_2 = esriFieldType.esriFieldTypeSingle
1798:   End With
1799:   resFieldsEdit.Field_2(91) = resField

1801:   strSQL = "LKSPST_ACT"
1802:   resField = New Field
1803:   resFieldEdit = resField
1804:   With resFieldEdit
1805:       .Length_2 = 8
1806:       .Precision_2 = 7
1807:       .Scale_2 = 3
1808:       .AliasName_2 = strSQL
1809:       .Name_2 = strSQL
1810:       .Type_2 = esriFieldType.esriFieldTypeSingle
1811:   End With
1812:   resFieldsEdit.Field_2(92) = resField

        'RES_D50 for Reservoirs used in pond weir formula to control flow through pending
        strSQL = "RES_D50"
        ' New Field for the last slot. The schema was sized with FieldCount_2 = 94, so the indexes
        ' run from 0 to 93, and this entry fills the final one.
        resField = New Field
        resFieldEdit = resField
        ' Same configuration pattern as every field above: Length_2, Precision_2 and Scale_2
        ' first, then alias, name and type, all through the IFieldEdit view.
        With resFieldEdit
            ' Length 8 and precision 7 repeat the values used for the other Single fields in this
            ' schema.
            .Length_2 = 8
            .Precision_2 = 7
            ' Scale 2 matches RES_K. The storage and sediment Single fields use scale 1, and the
            ' water quality and pesticide fields use scale 3.
            .Scale_2 = 2
            .AliasName_2 = strSQL
            ' The SELECT * at the end returns this name as the DataTable column name, so anything
            ' reading ripTable by column name depends on it. The row loop itself writes by
            ' position.
            .Name_2 = strSQL
            ' Stored as Single like the other reservoir coefficients; the row loop writes 10 into
            ' it for every subbasin.
            .Type_2 = esriFieldType.esriFieldTypeSingle
        End With
        ' Placing RES_D50 at index 93 is tied to .Value(93) in the row loop. Adding another field
        ' means raising FieldCount_2, giving the new field the next free index, and adding a
        ' matching .Value line; otherwise the new column is left unset or values land in the wrong
        ' columns.
        resFieldsEdit.Field_2(93) = resField
1820:   pWSF = New AccessWorkspaceFactory
1821:   pWS = pWSF.OpenFromFile(m_wsnOutGDB, 0)

        'We need to build this table.
1825:   pResToBuild = CreatePGDBTable(pWS, "res", resFields)

        ' MonitoringPoint feature class from the same geodatabase. Only its rows with TYPE 'R' are
        ' read, and only their SUBBASIN value is used.
        Dim pFeatCls As IFeatureClass
        ' Same object as pFeatCls, viewed as a plain ITable so RowCount and pSortedTable can treat
        ' it as an ordinary table.
        Dim pTable As ITable
        ' Carries the where clause TYPE= 'R', which is applied to both the sorted view and the row
        ' count.
        Dim pfilter As IQueryFilter
        ' Sorted view of the filtered reservoir points, ordered on SUBBASIN by pSortedTable. Its
        ' Rows cursor drives the scan for distinct subbasins.
        Dim pResTable As ITableSort
        ' First receives the count of reservoir points. It is then reset to 0 and reused as the
        ' 1-based subbasin counter for the progress bar and its message.
        Dim iCount As Integer
        ' Set True as soon as the first subbasin is added. If it is still False after the scan,
        ' there are no reservoir points and the sub exits before any edit session starts.
        Dim doListExists As Boolean
        ' Reused twice: first for each row read from the sorted cursor, then for each new row
        ' created in res.
        Dim iRow As IRow

1832:   pFeatCls = pWS.OpenFeatureClass("MonitoringPoint")

1834:   pTable = pFeatCls
1839:   pfilter = New QueryFilter
1840:   pfilter.WhereClause = "TYPE= 'R'"
1843:   pResTable = pSortedTable(pTable, "SUBBASIN", True, False, pfilter)
1846:   iCount = pTable.RowCount(pfilter)

        ' Holds each distinct SUBBASIN value as a key; the stored value "PS" is never read in this
        ' sub. BinaryCompare affects only text keys. Example: reservoir points in subbasins 3, 3
        ' and 7 give the keys 3 and 7, so res receives two rows, not three. Keys.Count sets both
        ' the progress range and the number of rows created.
        Dim Subbasins As Scripting.Dictionary
1851:   Subbasins = New Scripting.Dictionary
1852:   Subbasins.CompareMode = Scripting.CompareMethod.BinaryCompare

        ' Cursor over the sorted reservoir rows, read to the end exactly once.
        ' Scripting.Dictionary returns its keys in insertion order, so res rows are created in the
        ' order this cursor yields subbasins.
        Dim doList As ICursor

1854:   doList = pResTable.Rows
1858:   doListExists = False
1860:   iRow = doList.NextRow
1861:   While Not iRow Is Nothing
1862:       If Not Subbasins.Exists(iRow.Value(iRow.Fields.FindField("SUBBASIN"))) Then
1863:           Subbasins.Add(iRow.Value(iRow.Fields.FindField("SUBBASIN")), "PS")
1864:           doListExists = True
1865:       End If
1866:       iRow = doList.NextRow
1867:   End While
1869:   If doListExists = False Then Exit Sub

        ' Taken from m_pApp, so this sub needs a running host application that exposes a status
        ' bar.
        Dim ipStatusBar As IStatusBar
        ' Progress bar from the status bar. Its range runs from 0 to the number of distinct
        ' subbasins, its message names the current subbasin count, and it is hidden again after
        ' the edits are saved.
        Dim pStepProgressor As IStepProgressor
        ' Step size for the progressor, fixed at 1 so each subbasin advances it by one unit.
        Dim istep As Integer

        ' Declared as Object because dictionary keys come back untyped. Each key is written
        ' unchanged into field 1, SUBBASIN, of a new res row.
        Dim subKey As Object

1876:   ipStatusBar = m_pApp.StatusBar
1878:   pStepProgressor = ipStatusBar.ProgressBar
1881:   istep = 1

        'Progressor Settings
1885:   pStepProgressor.MinRange = 0
1886:   pStepProgressor.MaxRange = Subbasins.Count
1887:   pStepProgressor.StepValue = istep
1888:   pStepProgressor.Message = "Building res Table"

        'Start editing the table
        Dim pEdit As IWorkspaceEdit
1892:   pEdit = pWS
1894:   pEdit.StartEditing(True)
1895:   pEdit.StartEditOperation()

1900:   iCount = 0
1905:   For Each subKey In Subbasins.Keys
1906:       iCount += 1
1908:       pStepProgressor.Position = iCount
1909:       pStepProgressor.Message = "Building res Table" & " Subbasin # " & iCount & " of " & Subbasins.Count
1910:       pStepProgressor.Step()
1911:       pStepProgressor.Show()
1913:       iRow = pResToBuild.CreateRow
1914:       With iRow
1915:           .Value(1) = subKey
1916:           .Value(2) = 0
1917:           .Value(3) = 0
1918:           .Value(4) = 1
1919:           .Value(5) = 15
1920:           .Value(6) = 1
1921:           .Value(7) = 10
1922:           .Value(8) = 10
1923:           .Value(9) = 1
1924:           .Value(10) = 1
1925:           .Value(11) = 0
1926:           .Value(12) = 0
1927:           .Value(13) = 0
1928:           .Value(14) = 0
1929:           .Value(15) = 0
1930:           .Value(16) = 0
1931:           .Value(17) = 0
1932:           .Value(18) = 0
1933:           .Value(19) = 0
1934:           .Value(20) = 0
1935:           .Value(21) = 0
1936:           .Value(22) = 0
1937:           .Value(23) = 0
1938:           .Value(24) = 0
1939:           .Value(25) = 0
1940:           .Value(26) = 0
1941:           .Value(27) = 0
1942:           .Value(28) = 0
1943:           .Value(29) = 0
1944:           .Value(30) = 0
1945:           .Value(31) = 0
1946:           .Value(32) = 0
1947:           .Value(33) = 0
1948:           .Value(34) = 0
1949:           .Value(35) = 0
1950:           .Value(36) = 0
1951:           .Value(37) = 0.1
1952:           .Value(38) = ""
1953:           .Value(39) = 1
1954:           .Value(40) = 1
1955:           .Value(41) = 1
1956:           .Value(42) = 0
1957:           .Value(43) = 0
1958:           .Value(44) = 0
1959:           .Value(45) = 0
1960:           .Value(46) = 0
1961:           .Value(47) = 0
1962:           .Value(48) = 0
1963:           .Value(49) = 0
1964:           .Value(50) = 0
1965:           .Value(51) = 0
1966:           .Value(52) = 0
1967:           .Value(53) = 0
1969:           .Value(54) = ""
1970:           .Value(55) = 0
1971:           .Value(56) = 0
1972:           .Value(57) = 0
1973:           .Value(58) = 0
1974:           .Value(59) = 0
1975:           .Value(60) = 0
1976:           .Value(61) = 0
1977:           .Value(62) = 0
1978:           .Value(63) = 0
1979:           .Value(64) = 0
1980:           .Value(65) = 0
1981:           .Value(66) = 0
1983:           .Value(67) = 0
1984:           .Value(68) = 1
1985:           .Value(69) = 1
1986:           .Value(70) = 10
1987:           .Value(71) = 10
1988:           .Value(72) = 5.5
1989:           .Value(73) = 5.5
1990:           .Value(74) = 1
1991:           .Value(75) = 1
1992:           .Value(76) = 0
1993:           .Value(77) = 0
1994:           .Value(78) = 0
1995:           .Value(79) = 0
1996:           .Value(80) = 0
1997:           .Value(81) = 0
1998:           .Value(82) = 0
1999:           .Value(83) = 0
2000:           .Value(84) = 0
2001:           .Value(85) = 0
2002:           .Value(86) = 0
2003:           .Value(87) = 0
2004:           .Value(88) = 0
2005:           .Value(89) = 0
2006:           .Value(90) = 0
2007:           .Value(91) = 0
2008:           .Value(92) = 0
                ' Last of the fixed defaults that every row receives, whatever its subbasin. Index
                ' 1 gets the subbasin key, and indexes 4 to 10 get 1, 15, 1, 10, 10, 1 and 1.
                ' Index 37 gets 0.1, 39 to 41 get 1, 68 and 69 get 1, 70 and 71 get 10, 72 and 73
                ' get 5.5, and 74 and 75 get 1. The two string fields get "", and every other
                ' index gets 0. Here RES_D50 gets 10. Nothing from MonitoringPoint is copied
                ' except SUBBASIN.
                .Value(93) = 10
2011:           .Store()
2012:       End With
2013:   Next

2015:   pEdit.StopEditOperation()
2016:   pEdit.StopEditing(True)

2017:   pStepProgressor.Hide()


        ' Disconnected copy of the saved res table. It is filled once and passed to both print
        ' routines.
        Dim ripTable As System.Data.DataTable

        ' Adapter that runs lwqCmd and copies its result rows into lwqDS.
        Dim lwqDA As System.Data.OleDb.OleDbDataAdapter
        ' Command bound to lwqCon, with its SQL text and timeout set below.
        Dim lwqCmd As System.Data.OleDb.OleDbCommand
        ' OLE DB connection to the same .mdb file that the ArcObjects workspace used for creating
        ' and filling res.
        Dim lwqCon As System.Data.OleDb.OleDbConnection
        ' Receives the query result as a table named tblRes.
        Dim lwqDS As System.Data.DataSet

        ' The Jet 4.0 OLE DB provider reads the personal geodatabase as an Access database. This
        ' connection is opened only after StopEditing(True), so the rows stored above are already
        ' saved to the file. The Jet 4.0 provider is available only to 32-bit processes.
        lwqCon = New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & m_wsnOutGDB)
        ' Opened explicitly. Fill leaves an already-open connection open, so it is closed by hand
        ' after printing.
        lwqCon.Open()

        ' Selects every column and row of res, with no WHERE or ORDER BY, so row order is whatever
        ' the Jet provider returns.
        lwqCmd = New System.Data.OleDb.OleDbCommand("SELECT * FROM res;", lwqCon)
        ' Waits up to 30 seconds for the query; a timeout raises an error that goes to
        ' ErrorHandler.
        lwqCmd.CommandTimeout = 30
        lwqDA = New System.Data.OleDb.OleDbDataAdapter
        lwqDA.SelectCommand = lwqCmd
        ' Empty DataSet that Fill populates in the next step.
        lwqDS = New DataSet

        ' Copies every res row into a DataTable named tblRes inside lwqDS. The name must match the
        ' one looked up on the next line, or ripTable ends up Nothing.
        lwqDA.Fill(lwqDS, "tblRes")
        ' ripTable refers to the DataTable held by lwqDS; the DataSet itself is not used after
        ' this.
        ripTable = lwqDS.Tables("tblRes")

        ' Writes the res output from the in-memory rows. PrintResFile and PrintLwqFile receive the
        ' same DataTable object, and this one runs first.
        PrintResFile(ripTable)
        ' Second writer over the same rows. Because of the early exit above, neither writer runs
        ' when there are no reservoir points.
        PrintLwqFile(ripTable)

        ' Closes the OLE DB connection once both outputs have been written.
        lwqCon.Close()

        ' Ends the success path here so execution does not fall through into ErrorHandler.
        Exit Sub

' Reached only through On Error GoTo. Whatever step failed, the rest of the sub is skipped.
ErrorHandler:

        ' Reports the failure with the sub and file name, the line text from
        ' GetErrorLineNumberString(Erl()), and Err.Number, Err.Source and Err.Description.
        HandleError(True, "SetupResData " & "LUGridShp.vb " & GetErrorLineNumberString(Erl()), Err.Number, Err.Source, Err.Description, 4, 0, 0, 0, 0)
    End Sub

End Module
