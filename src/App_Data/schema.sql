CREATE TABLE HandshakeRequests (
    HandshakeRequestID INTEGER NOT NULL PRIMARY KEY,
    UserID NVARCHAR(255) NOT NULL
);

CREATE TABLE Notifications (
    NotificationID INTEGER NOT NULL PRIMARY KEY,
    UserID NVARCHAR(255) NOT NULL,
    NotificationImage NVARCHAR(255) NULL,
    Notification NVARCHAR(4000) NULL,
    NotificationType NVARCHAR(255) NULL
);
