-- The club's games table, as the kiosk and the games service use it.
CREATE TABLE IF NOT EXISTS board_games (
    id INT AUTO_INCREMENT PRIMARY KEY,
    name VARCHAR(255) NOT NULL,
    shelf VARCHAR(4) NOT NULL DEFAULT '',
    gameid VARCHAR(20) NOT NULL DEFAULT '',
    barcode VARCHAR(32) NOT NULL DEFAULT ''
);
