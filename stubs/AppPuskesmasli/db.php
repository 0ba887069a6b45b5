<?php
// Stand-in for the puskesmas server (not part of the client): the shared database access of
// every stubs/AppPuskesmasli/*.php page. The SQLite file is PUSKESMAS_DB (default
// stubs/puskesmas.sqlite); a new file is created from stubs/schema.sql.
$path = getenv('PUSKESMAS_DB') ?: __DIR__ . '/../puskesmas.sqlite';
$fresh = !file_exists($path) || filesize($path) == 0;
$db = new PDO('sqlite:' . $path);
$db->setAttribute(PDO::ATTR_ERRMODE, PDO::ERRMODE_EXCEPTION);
$db->setAttribute(PDO::ATTR_DEFAULT_FETCH_MODE, PDO::FETCH_ASSOC);
$db->setAttribute(PDO::ATTR_STRINGIFY_FETCHES, true);
$db->exec('PRAGMA busy_timeout = 5000');
if ($fresh) {
    $db->exec(file_get_contents(__DIR__ . '/../schema.sql'));
}
$aksi = isset($_GET['aksi']) ? $_GET['aksi'] : '';

// The posted value of a field ('' when it was not posted).
function p($name) {
    return isset($_POST[$name]) ? $_POST[$name] : '';
}

// Runs one statement with its parameters and returns the statement.
function q($sql, $params = array()) {
    global $db;
    $st = $db->prepare($sql);
    $st->execute($params);
    return $st;
}

// Answers the rows of a query as a JSON array of objects.
function rows($sql, $params = array()) {
    header('Content-Type: application/json');
    echo json_encode(q($sql, $params)->fetchAll());
}

// The "name" filter as a LIKE pattern, and the "page" limit clause (100 rows a page; none
// when no page is posted).
function like() {
    return '%' . p('name') . '%';
}
function page() {
    if (p('page') === '') {
        return '';
    }
    $page = max(1, (int) p('page'));
    return ' LIMIT 100 OFFSET ' . (($page - 1) * 100);
}

// Runs a write and answers the line the client shows.
function write($sql, $params, $done = 'Data berhasil disimpan') {
    try {
        q($sql, $params);
        echo $done;
    } catch (PDOException $e) {
        echo 'Data gagal disimpan: ' . $e->getMessage();
    }
}
