Partial Class Form1
	Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "
	
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart6()
PicOld.Items.AddRange(New Object(){"1000", "1001 張飛", "1002 關羽", "1003 呂布", "1004 馬超", "1005", "1006", "1007 夏侯惇", "1008", "1009 趙雲", "1010", "1011", "1012", "1013", "1014 張遼", "1015", "1016", "1017 甘寧", "1018", "1019", "1020", "1021", "1022", "1023 黃忠", "1024", "1025 張郃", "1026", "1027", "1028", "1029", "1030 呂蒙", "1031", "1032", "1033", "1034", "1035", "1036 劉備", "1037 徐晃", "1038", "1039", "1040", "1041", "1042", "1043", "1044 荀彧", "1045 諸葛亮", "1046", "1047", "1048", "1049 司馬懿", "1050", "1051", "1052", "1053", "1054", "1055", "1056", "1057", "1058", "1059", "1060 曹操", "1061", "1062", "1063 孫策", "1064 孫權", "1065", "1066", "1067", "1068", "1069", "1070", "1071", "1072", "1073", "1074", "1075", "1076", "1077", "1078", "1079", "1080", "1081", "1082", "1083", "1084 姜維", "1085", "1086", "1087", "1088", "1089", "1090", "1091 周瑜", "1092", "1093", "1094", "1095", "1096", "1097", "1098", "1099", "1100", "1101", "1102", "1103", "1104", "1105", "1106", "1107", "1108", "1109", "1110", "1111", "1112", "1113", "1114", "1115", "1116", "1117 陸遜", "1118", "1119", "1120", "1121", "1122", "1123", "1124", "1125", "1126 鄧艾", "1127", "1128", "1129", "1130", "1131", "1132", "1133", "1134", "1135", "1136", "1137", "1138", "1139", "1140", "1141", "1142", "1143", "1144", "1145", "1146", "1147", "1148", "1149", "1150", "1151", "1152", "1153", "1154", "1155", "1156", "1157", "1158", "1159", "1160", "1161", "1162", "1163", "1164", "1165", "1166", "1167", "1168", "1169", "1170", "1171", "1172", "1173", "1174", "1175", "1176", "1177", "1178", "1179", "1180", "1181", "1182", "1183", "1184", "1185", "1186", "1187", "1188", "1189", "1190", "1191", "1192", "1193", "1194", "1195", "1196", "1197", "1198", "1199", "1200", "1201", "1202", "1203", "1204", "1205", "1206", "1207", "1208", "1209", "1210", "1211", "1212", "1213", "1214", "1215", "1216", "1217", "1218", "1219", "1220", "1221", "1222", "1223", "1224", "1225", "1226", "1227", "1228", "1229", "1230", "1231", "1232", "1233", "1234", "1235", "1236", "1237", "1238", "1239", "1240", "1241", "1242", "1243", "1244", "1245", "1246", "1247", "1248", "1249", "1250", "1251", "1252", "1253", "1254", "1255", "1256", "1257", "1258", "1259", "1260", "1261", "1262", "1263", "1264", "1265", "1266", "1267", "1268", "1269", "1270", "1271", "1272", "1273", "1274", "1275", "1276", "1277", "1278", "1279", "1280", "1281", "1282", "1283", "1284", "1285", "1286", "1287", "1288", "1289", "1290", "1291", "1292", "1293", "1294", "1295", "1296", "1297", "1298", "1299", "1300", "1301", "1302", "1303", "1304", "1305", "1306", "1307", "1308", "1309", "1310", "1311", "1312", "1313", "1314", "1315", "1316", "1317", "1318", "1319", "1320", "1321", "1322", "1323", "1324", "1325", "1326", "1327", "1328", "1329", "1330", "1331", "1332", "1333", "1334", "1335", "1336", "1337", "1338", "1339", "1340", "1341", "1342", "1343", "1344", "1345", "1346", "1347", "1348", "1349", "1350", "1351", "1352", "1353", "1354", "1355", "1356", "1357", "1358", "1359", "1360", "1361", "1362", "1363", "1364", "1365", "1366", "1367", "1368", "1369", "1370", "1371", "1372", "1373", "1374", "1375", "1376", "1377", "1378", "1379", "1380", "1381", "1382", "1383", "1384", "1385", "1386", "1387", "1388", "1389", "1390", "1391", "1392", "1393", "1394", "1395", "1396", "1397", "1398", "1399", "1400", "1401", "1402", "1403", "1404", "1405", "1406", "1407", "1408", "1409", "1410", "1411", "1412", "1413", "1414", "1415", "1416", "1417", "1418", "1419", "1420", "1421", "1422", "1423", "1424", "1425", "1426", "1427", "1428", "1429", "1430", "1431", "1432", "1433", "1434", "1435", "1436", "1437", "1438", "1439", "1440", "1441", "1442", "1443", "1444", "1445", "1446", "1447", "1448", "1449", "1450", "1451", "1452", "1453", "1454", "1455", "1456", "1457", "1458", "1459", "1460", "1461", "1462", "1463", "1464", "1465", "1466", "1467", "1468", "1469", "1470", "1471", "1472", "1473", "1474", "1475", "1476", "1477", "1478", "1479", "1480", "1481", "1482", "1483", "1484", "1485", "1486", "1487", "1488", "1489", "1490", "1491", "1492", "1493", "1494", "1495", "1496", "1497", "1498", "1499", "1500", "1501", "1502", "1503", "1504", "1505", "1506", "1507", "1508", "1509", "1510", "1511", "1512", "1513", "1514", "1515", "1516", "1517", "1518", "1519", "1520", "1521", "1522", "1523", "1524", "1525", "1526", "1527", "1528", "1529", "1530", "1531", "1532", "1533", "1534", "1535", "1536", "1537", "1538 孫尚香", "1539", "1540", "1541", "1542", "1543", "1544", "1545", "1546", "1547", "1548", "1549", "1550", "1551", "1552", "1553", "1554", "1555", "1556", "1557", "1558", "1559", "1560", "1561", "1562", "1563", "1564", "1565", "1566 貂蟬", "1567", "1568", "1569", "1570", "1571", "1572", "1573", "1574", "1575", "1576", "1577", "1578", "1579", "1580", "1581", "1582", "1583", "1584", "1585", "1586", "1587", "1588", "1589", "1590", "1591", "1592", "1593", "1594", "1595", "1596", "1597", "1598", "1599", "1600", "1601", "1602", "1603", "1604", "1605", "1606", "1607", "1608", "1609", "1610", "1611", "1612", "1613", "1614", "1615", "1616", "1617", "1618", "1619", "1620", "1621", "1622", "1623", "1624", "1625", "1626", "1627", "1628", "1629", "1630", "1631", "1632", "1633", "1634", "1635", "1636", "1637", "1638", "1639", "1640", "1641", "1642", "1643", "1644", "1645", "1646", "1647", "1648", "1649", "1650", "1651", "1652", "1653", "1654", "1655", "1656", "1657", "1658", "1659", "1660", "1661", "1662", "1663", "1664", "1665", "1666", "1667", "1668", "1669", "1670", "1671", "1672", "1673", "1674", "1675", "1676", "1677", "1678", "1679", "1680", "1681", "1682", "1683", "1684", "1685", "1686", "1687", "1688", "1689", "1690", "1691", "1692", "1693", "1694", "1695", "1696", "1697", "1698", "1699", "1700", "1701", "1702", "1703", "1704", "1705", "1706", "1707", "1708", "1709", "1710", "1711", "1712", "1713", "1714", "1715", "1716", "1717", "1718", "1719", "1720", "1721", "1722", "1723", "1724", "1725", "1726", "1727", "1728", "1729", "1730", "1731", "1732", "1733", "1734", "1735", "1736", "1737", "1738", "1739", "1740", "1741", "1742", "1743", "1744", "1745", "1746", "1747", "1748", "1749", "1750", "1751", "1752", "1753", "1754", "1755", "1756", "1757", "1758", "1759", "1760", "1761", "1762", "1763", "1764", "1765", "1766", "1767", "1768", "1769", "1770", "1771", "1772", "1773", "1774", "1775", "1776", "1777", "1778", "1779", "1780", "1781", "1782", "1783", "1784", "1785", "1786", "1787", "1788", "1789", "1790", "1791", "1792", "1793", "1794", "1795", "1796", "1797", "1798", "1799", "1800", "1801", "1802", "1803", "1804", "1805", "1806", "1807", "1808", "1809", "1810", "1811", "1812", "1813", "1814", "1815", "1816", "1817", "1818", "1819", "1820", "1821", "1822", "1823", "1824", "1825", "1826", "1827", "1828", "1829", "1830", "1831", "1832", "1833", "1834", "1835", "1836", "1837", "1838", "1839", "1840", "1841", "1842", "1843", "1844", "1845", "1846", "1847", "1848", "1849", "1850", "1851", "1852", "1853", "1854", "1855", "1856", "1857", "1858", "1859", "1860", "1861", "1862", "1863", "1864", "1865", "1866", "1867", "1868", "1869", "1870", "1871", "1872", "1873", "1874", "1875", "1876", "1877", "1878", "1879", "1880", "1881", "1882", "1883", "1884", "1885", "1886", "1887", "1888", "1889", "1890", "1891", "1892", "1893", "1894", "1895", "1896", "1897", "1898", "1899", "1900", "1901", "1902", "1903", "1904", "1905", "1906", "1907", "1908", "1909", "1910", "1911", "1912", "1913", "1914", "1915", "1916", "1917", "1918", "1919", "1920", "1921", "1922", "1923", "1924", "1925", "1926", "1927", "1928", "1929", "1930", "1931", "1932", "1933", "1934", "1935", "1936", "1937", "1938", "1939", "1940", "1941", "1942", "1943", "1944", "1945", "1946", "1947", "1948", "1949", "1950", "1951", "1952", "1953", "1954", "1955", "1956", "1957", "1958", "1959", "1960", "1961", "1962", "1963", "1964", "1965", "1966", "1967", "1968", "1969", "1970", "1971", "1972", "1973", "1974", "1975", "1976", "1977", "1978", "1979", "1980", "1981", "1982", "1983", "1984", "1985", "1986", "1987", "1988", "1989", "1990", "1991", "1992", "1993", "1994", "1995", "1996", "1997", "1998", "1999"})

		PicOld.Location = New System.Drawing.Point(115, 44)
		Me.PicOld.Name = "PicOld"
		Me.PicOld.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.PicOld.Size = New System.Drawing.Size(120, 23)
		Me.PicOld.TabIndex = 8
		Option1.Appearance = System.Windows.Forms.Appearance.Button
		Option1.BackColor = System.Drawing.SystemColors.Control
		Option1.Cursor = System.Windows.Forms.Cursors.Default
		Option1.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromARGB(192, 192, 255)
		Option1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromARGB(192, 192, 255)
		Option1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromARGB(192, 192, 255)
		Option1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Option1.ForeColor = System.Drawing.SystemColors.ControlText
		Option1.Location = New System.Drawing.Point(6, 14)
		Me.Option1.Name = "Option1"
		Me.Option1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option1.Size = New System.Drawing.Size(100, 24)
		Me.Option1.TabIndex = 5
		Me.Option1.TabStop = True
		Me.Option1.Text = "史實武將"
		Me.Option1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.Option1.UseVisualStyleBackColor = False
		Me.Option2.Appearance = System.Windows.Forms.Appearance.Button
		Me.Option2.BackColor = System.Drawing.SystemColors.Control
		Me.Option2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option2.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromARGB(192, 192, 255)
		Me.Option2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromARGB(192, 192, 255)
		Me.Option2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromARGB(192, 192, 255)
		Me.Option2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Option2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option2.Location = New System.Drawing.Point(6, 43)
		Me.Option2.Name = "Option2"
		Me.Option2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option2.Size = New System.Drawing.Size(100, 24)
		Me.Option2.TabIndex = 7
		Me.Option2.TabStop = True
		Me.Option2.Text = "史實年老"
		Me.Option2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.Option2.UseVisualStyleBackColor = False
		Me.Option3.Appearance = System.Windows.Forms.Appearance.Button
		Me.Option3.BackColor = System.Drawing.SystemColors.Control
		Me.Option3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option3.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromARGB(192, 192, 255)
		Me.Option3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromARGB(192, 192, 255)
		Me.Option3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromARGB(192, 192, 255)
		Me.Option3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Option3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option3.Location = New System.Drawing.Point(6, 71)
		Me.Option3.Name = "Option3"
		Me.Option3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option3.Size = New System.Drawing.Size(100, 24)
		Me.Option3.TabIndex = 9
		Me.Option3.TabStop = True
		Me.Option3.Text = "新武將"
		Me.Option3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.Option3.UseVisualStyleBackColor = False
		Me.GroupBox1.BackColor = System.Drawing.SystemColors.Control
		Me.GroupBox1.Controls.Add(Me.Command1)
		Me.GroupBox1.Controls.Add(Me.TextBox1)
		Me.GroupBox1.Controls.Add(Me.List1)
		Me.GroupBox1.Controls.Add(Me.List2)
		Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.GroupBox1.Location = New System.Drawing.Point(259, 6)
		Me.GroupBox1.Name = "GroupBox1"
		Me.GroupBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GroupBox1.Size = New System.Drawing.Size(152, 133)
		Me.GroupBox1.TabIndex = 15
		Me.GroupBox1.TabStop = False
		Me.GroupBox1.Text = "顏CG搜尋"
		Command1.BackColor = System.Drawing.SystemColors.Control
		Command1.Cursor = System.Windows.Forms.Cursors.Default
		Command1.Enabled = False
		Command1.ForeColor = System.Drawing.SystemColors.ControlText
		Command1.Location = New System.Drawing.Point(103, 16)
		Me.Command1.Name = "Command1"
		Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command1.Size = New System.Drawing.Size(42, 24)
		Me.Command1.TabIndex = 3
		Me.Command1.Text = "搜尋"
		Me.Command1.UseVisualStyleBackColor = False
		TextBox1.AcceptsReturn = True
		TextBox1.BackColor = System.Drawing.SystemColors.Window
		TextBox1.Cursor = System.Windows.Forms.Cursors.IBeam
		TextBox1.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		TextBox1.ForeColor = System.Drawing.SystemColors.WindowText
		TextBox1.Location = New System.Drawing.Point(8, 16)
		Me.TextBox1.MaxLength = 4
		Me.TextBox1.Name = "TextBox1"
		Me.TextBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBox1.Size = New System.Drawing.Size(89, 27)
		Me.TextBox1.TabIndex = 2
		List1.BackColor = System.Drawing.SystemColors.Window
		List1.Cursor = System.Windows.Forms.Cursors.Default
		Me.List1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.List1.ItemHeight = 12
		Me.List1.Location = New System.Drawing.Point(8, 48)
		Me.List1.Name = "List1"
		Me.List1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.List1.Size = New System.Drawing.Size(137, 76)
		Me.List1.TabIndex = 4
		Me.List2.BackColor = System.Drawing.SystemColors.Window
		Me.List2.Cursor = System.Windows.Forms.Cursors.Default
		List2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.List2.ItemHeight = 12
		Me.List2.Location = New System.Drawing.Point(8, 49)
		Me.List2.Name = "List2"
		Me.List2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.List2.Size = New System.Drawing.Size(89, 40)
		Me.List2.TabIndex = 19
		Me.List2.Visible = False
		Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem(){Me.檔案FToolStripMenuItem, Me.設定OToolStripMenuItem, Me.工具TToolStripMenuItem, Me.說明HToolStripMenuItem})
		MenuStrip1.Location = New System.Drawing.Point(0, 0)
		Me.MenuStrip1.Name = "MenuStrip1"
		MenuStrip1.Size = New System.Drawing.Size(557, 24)
		Me.MenuStrip1.TabIndex = 171
		Me.MenuStrip1.Text = "MenuStrip1"
		檔案FToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem(){Me.載入登錄武將ToolStripMenuItem, Me.儲存登錄武將ToolStripMenuItem, Me.ToolStripMenuItem7, Me.結束ToolStripMenuItem})
		檔案FToolStripMenuItem.Name = "檔案FToolStripMenuItem"
		檔案FToolStripMenuItem.Size = New System.Drawing.Size(55, 20)
		檔案FToolStripMenuItem.Text = "檔案(&F)"
		載入登錄武將ToolStripMenuItem.Name = "載入登錄武將ToolStripMenuItem"
		載入登錄武將ToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
		載入登錄武將ToolStripMenuItem.Text = "載入登錄武將..."
		儲存登錄武將ToolStripMenuItem.Enabled = False
		儲存登錄武將ToolStripMenuItem.Name = "儲存登錄武將ToolStripMenuItem"
		儲存登錄武將ToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
		儲存登錄武將ToolStripMenuItem.Text = "儲存變更"
		Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
		Me.ToolStripMenuItem7.Size = New System.Drawing.Size(148, 6)
		Me.結束ToolStripMenuItem.Name = "結束ToolStripMenuItem"
		Me.結束ToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
		Me.結束ToolStripMenuItem.Text = "結束"
		Me.設定OToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem(){Me.遊戲安裝位置ToolStripMenuItem, Me.遊戲語系與版本ToolStripMenuItem})
		Me.設定OToolStripMenuItem.Name = "設定OToolStripMenuItem"
		Me.設定OToolStripMenuItem.Size = New System.Drawing.Size(57, 20)
		Me.設定OToolStripMenuItem.Text = "設定(&O)"
		Me.遊戲安裝位置ToolStripMenuItem.Name = "遊戲安裝位置ToolStripMenuItem"
		Me.遊戲安裝位置ToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
		Me.遊戲安裝位置ToolStripMenuItem.Text = "遊戲安裝位置..."
		Me.遊戲語系與版本ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem(){Me.中文版ToolStripMenuItem, Me.日文版ToolStripMenuItem, Me.ToolStripMenuItem1, Me.PK版ToolStripMenuItem})
		Me.遊戲語系與版本ToolStripMenuItem.Name = "遊戲語系與版本ToolStripMenuItem"
		Me.遊戲語系與版本ToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
		Me.遊戲語系與版本ToolStripMenuItem.Text = "遊戲語系與版本"
		Me.中文版ToolStripMenuItem.CheckOnClick = True
		Me.中文版ToolStripMenuItem.Name = "中文版ToolStripMenuItem"
		Me.中文版ToolStripMenuItem.Size = New System.Drawing.Size(130, 22)
		Me.中文版ToolStripMenuItem.Text = "中文版"
		Me.日文版ToolStripMenuItem.CheckOnClick = True
		Me.日文版ToolStripMenuItem.Name = "日文版ToolStripMenuItem"
		Me.日文版ToolStripMenuItem.Size = New System.Drawing.Size(130, 22)
		Me.日文版ToolStripMenuItem.Text = "日文版"
		Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
		Me.ToolStripMenuItem1.Size = New System.Drawing.Size(127, 6)
		Me.PK版ToolStripMenuItem.Checked = True
		Me.PK版ToolStripMenuItem.CheckOnClick = True
		Me.PK版ToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
		Me.PK版ToolStripMenuItem.Name = "PK版ToolStripMenuItem"
		Me.PK版ToolStripMenuItem.Size = New System.Drawing.Size(130, 22)
		Me.PK版ToolStripMenuItem.Text = "威力加強版"
		Me.說明HToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem(){Me.使用說明ToolStripMenuItem, Me.ToolStripMenuItem10, Me.關於本程式ToolStripMenuItem})
		Me.說明HToolStripMenuItem.Name = "說明HToolStripMenuItem"
		Me.說明HToolStripMenuItem.Size = New System.Drawing.Size(57, 20)
		Me.說明HToolStripMenuItem.Text = "說明(&H)"
		Me.使用說明ToolStripMenuItem.Name = "使用說明ToolStripMenuItem"
		Me.使用說明ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
		Me.使用說明ToolStripMenuItem.Text = "使用說明"
		Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
		Me.ToolStripMenuItem10.Size = New System.Drawing.Size(149, 6)
		Me.關於本程式ToolStripMenuItem.Name = "關於本程式ToolStripMenuItem"
		Me.關於本程式ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
		Me.關於本程式ToolStripMenuItem.Text = "關於本程式..."
		Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem(){Me.ToolStripProgressBar1})
		StatusStrip1.Location = New System.Drawing.Point(0, 460)
		Me.StatusStrip1.Name = "StatusStrip1"
		StatusStrip1.Size = New System.Drawing.Size(557, 22)
		Me.StatusStrip1.TabIndex = 172
		Me.StatusStrip1.Text = "StatusStrip1"
		Me.ToolStripProgressBar1.Name = "ToolStripProgressBar1"
		Me.ToolStripProgressBar1.Size = New System.Drawing.Size(100, 16)
		Me.ToolStripProgressBar1.Visible = False
		Me.SeeFolder1.ShowNewFolderButton = False
		OpenFile1.Filter = "登錄武將檔(MakeData.s11)|MakeData.s11"
		Me.ListBox1.ContextMenuStrip = Me.ContextMenuStrip1
		ListBox1.Enabled = False
		Me.ListBox1.FormattingEnabled = True
		Me.ListBox1.ItemHeight = 12
		Me.ListBox1.Location = New System.Drawing.Point(12, 134)
		Me.ListBox1.Name = "ListBox1"
		Me.ListBox1.Size = New System.Drawing.Size(92, 316)
		Me.ListBox1.TabIndex = 173
		Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem(){Me.刪除新武將ToolStripMenuItem, Me.NothingToolStripMenuItem})
		Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
		Me.ContextMenuStrip1.Size = New System.Drawing.Size(131, 48)
		Me.刪除新武將ToolStripMenuItem.Name = "刪除新武將ToolStripMenuItem"
		Me.刪除新武將ToolStripMenuItem.Size = New System.Drawing.Size(130, 22)
		Me.刪除新武將ToolStripMenuItem.Text = "刪除新武將"
		Me.NothingToolStripMenuItem.Name = "NothingToolStripMenuItem"
		Me.NothingToolStripMenuItem.Size = New System.Drawing.Size(130, 22)
		Me.NothingToolStripMenuItem.Text = "沒事"
		Me.ImageList1.ColorDepth = System.Windows.Forms.ColorDepth.Depth24Bit
		Me.ImageList1.ImageSize = New System.Drawing.Size(240, 240)
		Me.ImageList1.TransparentColor = System.Drawing.Color.Empty
		Me.工具TToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem(){Me.MadEditToolStripMenuItem})
		Me.工具TToolStripMenuItem.Name = "工具TToolStripMenuItem"
		Me.工具TToolStripMenuItem.Size = New System.Drawing.Size(56, 20)
		Me.工具TToolStripMenuItem.Text = "工具(&T)"
		Me.MadEditToolStripMenuItem.Name = "MadEditToolStripMenuItem"
		Me.MadEditToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
		Me.MadEditToolStripMenuItem.Text = "MadEdit"
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.ClientSize = New System.Drawing.Size(557, 482)
		Me.Controls.Add(Me.StatusStrip1)
		Me.Controls.Add(Me.MenuStrip1)
		Me.Controls.Add(Me.ListBox1)
		Me.Controls.Add(Me.SSTab1)
		Me.Controls.Add(Me.PictureBox1)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.MaximizeBox = False
		Me.Name = "Form1"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "三國志11登錄武將編輯器"
		CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.SSTab1.ResumeLayout(False)
		Me.TabPage0.ResumeLayout(False)
		Me.Frame7.ResumeLayout(False)
		Me.Frame7.PerformLayout()
		Me.Frame9.ResumeLayout(False)
		Me.Frame9.PerformLayout()
		Me.TabPage1.ResumeLayout(False)
		Me.Frame2.ResumeLayout(False)
		Me.Frame2.PerformLayout()
		Me.Frame6.ResumeLayout(False)
		Me.Frame5.ResumeLayout(False)
		Me.TabPage2.ResumeLayout(False)
		Me.Frame8.ResumeLayout(False)
		Me.Frame8.PerformLayout()
		Me.TabPage3.ResumeLayout(False)
		CType(Me.Image1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.Frame1.ResumeLayout(False)
		Me.TabPage4.ResumeLayout(False)
		CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
		Me.GroupBox3.ResumeLayout(False)
		CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ContextMenuStrip2.ResumeLayout(False)
		Me.GroupBox2.ResumeLayout(False)
		Me.ToolStrip1.ResumeLayout(False)
		Me.ToolStrip1.PerformLayout()
		Me.GroupBox1.ResumeLayout(False)
		Me.GroupBox1.PerformLayout()
		Me.MenuStrip1.ResumeLayout(False)
		Me.MenuStrip1.PerformLayout()
		Me.StatusStrip1.ResumeLayout(False)
		Me.StatusStrip1.PerformLayout()
		Me.ContextMenuStrip1.ResumeLayout(False)
		Me.ResumeLayout(False)
		Me.PerformLayout()
	End Sub
#End Region

End Class
