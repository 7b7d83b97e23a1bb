-- Schema of the site's SQLite database (App_Data/Bridge.db).
-- Holdings are written like 'AK1092' (a void is ''); seats are N, E, S and W.
CREATE TABLE Manos (
    man_PK INTEGER PRIMARY KEY,
    man_Tipo TEXT NOT NULL DEFAULT '',
    man_Dealer TEXT NOT NULL,
    man_vul TEXT NOT NULL DEFAULT '',
    man_N_P TEXT NOT NULL DEFAULT '', man_N_C TEXT NOT NULL DEFAULT '', man_N_D TEXT NOT NULL DEFAULT '', man_N_T TEXT NOT NULL DEFAULT '',
    man_E_P TEXT NOT NULL DEFAULT '', man_E_C TEXT NOT NULL DEFAULT '', man_E_D TEXT NOT NULL DEFAULT '', man_E_T TEXT NOT NULL DEFAULT '',
    man_S_P TEXT NOT NULL DEFAULT '', man_S_C TEXT NOT NULL DEFAULT '', man_S_D TEXT NOT NULL DEFAULT '', man_S_T TEXT NOT NULL DEFAULT '',
    man_W_P TEXT NOT NULL DEFAULT '', man_W_C TEXT NOT NULL DEFAULT '', man_W_D TEXT NOT NULL DEFAULT '', man_W_T TEXT NOT NULL DEFAULT ''
);

-- The auction of a hand in the order saved; the opening lead is a row of seat 'X'.
CREATE TABLE Remates (
    rem_PK INTEGER PRIMARY KEY AUTOINCREMENT,
    rem_Mano INTEGER NOT NULL REFERENCES Manos (man_PK),
    rem_PC TEXT NOT NULL,
    rem_Texto TEXT NOT NULL,
    rem_Alert TEXT NOT NULL DEFAULT ''
);

CREATE TABLE ProblemasRem (
    prr_PK INTEGER PRIMARY KEY AUTOINCREMENT,
    prr_Mano INTEGER NOT NULL REFERENCES Manos (man_PK),
    prr_Texto TEXT NOT NULL DEFAULT ''
);
