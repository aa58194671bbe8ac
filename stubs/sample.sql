-- A few sample games for the stand-in database; start.sh loads them into an empty board_games.
INSERT INTO board_games (name, shelf, gameid, barcode) VALUES
    ('Catan', 'A1', '13', ''),
    ('Carcassonne', 'B2', '822', ''),
    ('Ticket to Ride', 'C3', '9209', ''),
    ('Pandemic', 'D1', '30549', ''),
    ('Azul', 'G3', '230802', ''),
    ('Codenames', '', '178900', '');
