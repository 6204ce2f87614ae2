-- Schema of the local store TwittXClient.sdf: one table for each list of the program.
-- Each table keeps its autoincrement [index] key; the other columns are those the typed
-- dataset, its table adapters and frmMain's INSERT statements use.

-- Friends timeline (frmMain.TimelineAndDirectMessages.vb): the author's fields, the status text and the status id.
CREATE TABLE status (
    [index] INTEGER PRIMARY KEY AUTOINCREMENT,
    id NVARCHAR(100),
    name NVARCHAR(100),
    screen_name NVARCHAR(500),
    location NVARCHAR(100),
    description NVARCHAR(2000),
    profile_image_url NVARCHAR(2500),
    protected NVARCHAR(100),
    followers_count NVARCHAR(500),
    friends_count NVARCHAR(500),
    favourites_count NVARCHAR(500),
    statuses_count NVARCHAR(500),
    Notifications NVARCHAR(100),
    Is_Following NVARCHAR(100),
    text NVARCHAR(1200),
    created_at NVARCHAR(100),
    status_id NVARCHAR(500)
);

-- One row per status, tied to its status row through ID = status.status_id; RelationID holds the author's id.
CREATE TABLE users (
    [index] INTEGER PRIMARY KEY AUTOINCREMENT,
    ID BIGINT,
    Text NVARCHAR(4000),
    in_reply_to_user_id NVARCHAR(100),
    in_reply_to_status_id NVARCHAR(100),
    RelationID NVARCHAR(100),
    Created_at NVARCHAR(100)
);

-- Mentions (frmMain.MentionsAndFollowers.vb).
CREATE TABLE Tweets (
    [index] INTEGER PRIMARY KEY AUTOINCREMENT,
    Id INT,
    text NVARCHAR(1500),
    created_at NVARCHAR(100),
    name NVARCHAR(100),
    screen_name NVARCHAR(100),
    location NVARCHAR(100),
    description NVARCHAR(100),
    profile_image_url NVARCHAR(100),
    followers_count NVARCHAR(100),
    friends_count NVARCHAR(100),
    Is_Following NVARCHAR(100),
    protected NVARCHAR(100),
    url NVARCHAR(100),
    mention_id NVARCHAR(500)
);

-- Direct messages received (frmMain.TimelineAndDirectMessages.vb).
CREATE TABLE Inbox (
    [index] INTEGER PRIMARY KEY AUTOINCREMENT,
    ID NVARCHAR(100),
    sender NVARCHAR(100),
    text NVARCHAR(1500),
    recipient_id NVARCHAR(100),
    created_at NVARCHAR(100),
    sender_screen_name NVARCHAR(100),
    recipient_screen_name NVARCHAR(100),
    profile_image_url NVARCHAR(500),
    message_id NVARCHAR(500)
);

-- Direct messages sent (frmMain.TimelineAndDirectMessages.vb).
CREATE TABLE SentBox (
    [index] INTEGER PRIMARY KEY AUTOINCREMENT,
    id NVARCHAR(100),
    sender_id NVARCHAR(100),
    text NVARCHAR(1500),
    recipient_id NVARCHAR(100),
    created_at NVARCHAR(100),
    sender_screen_name NVARCHAR(500),
    recipient_screen_name NVARCHAR(500),
    profile_image_url NVARCHAR(500)
);

-- Favorites (frmMain.LoginFavoritesAndInbox.vb).
CREATE TABLE Favorites (
    [index] INTEGER PRIMARY KEY AUTOINCREMENT,
    id NVARCHAR(100),
    name NVARCHAR(100),
    screen_name NVARCHAR(100),
    location NVARCHAR(100),
    description NVARCHAR(1200),
    profile_image_url NVARCHAR(100),
    followers_count NVARCHAR(100),
    favourites_count NVARCHAR(100),
    statuses_count NVARCHAR(100),
    Is_Following NVARCHAR(100),
    protected NVARCHAR(100),
    text NVARCHAR(1500),
    created_at NVARCHAR(100),
    tweet_id NVARCHAR(550)
);
