namespace RosettaExtra {
    using Microsoft.VisualBasic.CompilerServices;
    using System.Runtime.CompilerServices;
    using System.Windows.Forms;


    public partial class Dialog3 {
        internal virtual Label Label1440 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1439 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1438 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1437 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1436 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1435 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1434 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1433 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1432 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1431 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1430 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1429 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1428 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1427 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1426 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1425 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1424 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1423 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1422 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1421 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1420 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1419 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1418 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1417 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1416 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1415 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1414 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1413 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1412 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1411 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1410 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1409 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1408 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1407 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1406 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1405 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1404 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1403 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1402 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1401 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1400 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1399 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1398 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1397 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1396 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1395 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1394 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1393 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1392 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1391 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1390 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1389 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1388 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1387 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1386 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1385 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1384 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1383 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1382 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1381 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1376 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1380 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1379 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1378 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1377 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1375 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1374 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1373 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1372 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1371 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1370 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1542 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1541 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1540 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1539 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1538 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1537 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1536 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1535 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1534 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1533 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1532 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1531 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1530 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1529 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1528 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1527 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1526 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1525 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1524 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1523 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1522 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1521 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1520 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1519 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1518 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1517 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1516 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1515 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1514 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1513 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1512 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1511 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1510 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1509 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1508 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1507 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1506 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1505 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1504 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1503 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1502 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1501 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Label Label1500 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }
    }
}
