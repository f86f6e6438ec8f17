-- sp_GetProvincialOrders @PubID, @BSID, @District, @APO, @Circuit: the district's orders of one
-- publisher (@PubID <> 0) or one book seller (@BSID <> 0), for one area office (@APO <> '') or one
-- circuit (@Circuit <> ''); 0 or '' leaves that filter out. The orders are the ones LTSMIntegrator
-- imported from the schools and linked to book sellers: LTSM_Consolidate.mdb in the working folder.
ATTACH DATABASE 'LTSM_Consolidate.mdb' AS consolidate;
SELECT s.APO, s.Circuit, s.SchoolName, o.EmisNo, p.PubName AS Publisher, b.BSName AS BookSeller, o.ISBN, o.Material_Desc, o.MType, o.Author, o.QTY, o.UnitPrice, o.TotalPrice, o.OrderDate
FROM consolidate.tbl_Orders o
INNER JOIN tbl_SchoolInfo s ON s.EmisNo = o.EmisNo
LEFT JOIN tbl_Publisher p ON p.PublisherID = o.PubID
LEFT JOIN tbl_BookSellers b ON b.BookSellerID = o.BSID
WHERE s.District = @District
  AND (@PubID = 0 OR o.PubID = @PubID)
  AND (@BSID = 0 OR o.BSID = @BSID)
  AND (@APO = '' OR s.APO = @APO)
  AND (@Circuit = '' OR s.Circuit = @Circuit)
ORDER BY s.APO, s.Circuit, s.SchoolName, o.ISBN;
